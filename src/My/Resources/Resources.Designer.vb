Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Partial Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SensorGenerator.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property ABackupFileWasFoundDoYouWantToLoadIt() As String
            Get
                Return ResourceManager.GetString("ABackupFileWasFoundDoYouWantToLoadIt", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property About() As String
            Get
                Return ResourceManager.GetString("About", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AbsoluteP() As String
            Get
                Return ResourceManager.GetString("AbsoluteP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AbsolutePexit() As String
            Get
                Return ResourceManager.GetString("AbsolutePexit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AbsorbedPower() As String
            Get
                Return ResourceManager.GetString("AbsorbedPower", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Accept() As String
            Get
                Return ResourceManager.GetString("Accept", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Active() As String
            Get
                Return ResourceManager.GetString("Active", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Activity() As String
            Get
                Return ResourceManager.GetString("Activity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Added() As String
            Get
                Return ResourceManager.GetString("Added", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AdditionalAirTypesAreNotPermitted() As String
            Get
                Return ResourceManager.GetString("AdditionalAirTypesAreNotPermitted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AdditionalLayersAreNotPermitted() As String
            Get
                Return ResourceManager.GetString("AdditionalLayersAreNotPermitted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AdjDensPresetK() As String
            Get
                Return ResourceManager.GetString("AdjDensPresetK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AdjDensPresetKDescription() As String
            Get
                Return ResourceManager.GetString("AdjDensPresetKDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AdjDensPresetR() As String
            Get
                Return ResourceManager.GetString("AdjDensPresetR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AdjDensPresetRDescription() As String
            Get
                Return ResourceManager.GetString("AdjDensPresetRDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AFixedFlowIsProvidingPressureNoResistanceCanBeSet() As String
            Get
                Return ResourceManager.GetString("AFixedFlowIsProvidingPressureNoResistanceCanBeSet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AFixedFlowOrPressureMustFirstBeSetAndSimulated() As String
            Get
                Return ResourceManager.GetString("AFixedFlowOrPressureMustFirstBeSetAndSimulated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Age() As String
            Get
                Return ResourceManager.GetString("Age", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirCoolingPower() As String
            Get
                Return ResourceManager.GetString("AirCoolingPower", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Airflow() As String
            Get
                Return ResourceManager.GetString("Airflow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirflowData() As String
            Get
                Return ResourceManager.GetString("AirflowData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirflowREV() As String
            Get
                Return ResourceManager.GetString("AirflowREV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirflowVsSelectedAirwaySize() As String
            Get
                Return ResourceManager.GetString("AirflowVsSelectedAirwaySize", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirSimulationFailed() As String
            Get
                Return ResourceManager.GetString("AirSimulationFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirSimulationInProgress() As String
            Get
                Return ResourceManager.GetString("AirSimulationInProgress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirSimulationPass() As String
            Get
                Return ResourceManager.GetString("AirSimulationPass", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirSimulationSuccessful() As String
            Get
                Return ResourceManager.GetString("AirSimulationSuccessful", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirSimulationSuccessfulWithWarnings() As String
            Get
                Return ResourceManager.GetString("AirSimulationSuccessfulWithWarnings", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirTypeDeletionIsNotPermitted() As String
            Get
                Return ResourceManager.GetString("AirTypeDeletionIsNotPermitted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Airway() As String
            Get
                Return ResourceManager.GetString("Airway", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayAge() As String
            Get
                Return ResourceManager.GetString("AirwayAge", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayAgeDescription() As String
            Get
                Return ResourceManager.GetString("AirwayAgeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayAlreadyOptimised() As String
            Get
                Return ResourceManager.GetString("AirwayAlreadyOptimised", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayAverageDensity() As String
            Get
                Return ResourceManager.GetString("AirwayAverageDensity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayAverageFlow() As String
            Get
                Return ResourceManager.GetString("AirwayAverageFlow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayAverageVelocity() As String
            Get
                Return ResourceManager.GetString("AirwayAverageVelocity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Airwaychanged() As String
            Get
                Return ResourceManager.GetString("Airwaychanged", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayDefaults() As String
            Get
                Return ResourceManager.GetString("AirwayDefaults", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayEnds() As String
            Get
                Return ResourceManager.GetString("AirwayEnds", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayJoins() As String
            Get
                Return ResourceManager.GetString("AirwayJoins", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayMassDryAirFlow() As String
            Get
                Return ResourceManager.GetString("AirwayMassDryAirFlow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayMayBeHiddenDoYouWantToShowAllAirways() As String
            Get
                Return ResourceManager.GetString("AirwayMayBeHiddenDoYouWantToShowAllAirways", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayMustHaveSizableDimensionsNotAFixedArea() As String
            Get
                Return ResourceManager.GetString("AirwayMustHaveSizableDimensionsNotAFixedArea", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayName() As String
            Get
                Return ResourceManager.GetString("AirwayName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayNameNotFound() As String
            Get
                Return ResourceManager.GetString("AirwayNameNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayNotFound() As String
            Get
                Return ResourceManager.GetString("AirwayNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayOptimised() As String
            Get
                Return ResourceManager.GetString("AirwayOptimised", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Airways() As String
            Get
                Return ResourceManager.GetString("Airways", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwaySegmentsSelectedTotalLength() As String
            Get
                Return ResourceManager.GetString("AirwaySegmentsSelectedTotalLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwaysForNodesThatAreCloseToOtherAirwaysAndThenJoinThemSomeAirwaysMayBeRemovedInTheProcess() As String
            Get
                Return ResourceManager.GetString("AirwaysForNodesThatAreCloseToOtherAirwaysAndThenJoinThemSomeAirwaysMayBeRemovedI" & _
                        "nTheProcess", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwaysForNodesThatAreCloseToOtherNodesAndThenJoinThemSomeAirwaysMayBeRemovedInTheProcess() As String
            Get
                Return ResourceManager.GetString("AirwaysForNodesThatAreCloseToOtherNodesAndThenJoinThemSomeAirwaysMayBeRemovedInT" & _
                        "heProcess", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwaysForVentDuctConstructionMustBeSelectedFirst() As String
            Get
                Return ResourceManager.GetString("AirwaysForVentDuctConstructionMustBeSelectedFirst", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayShape() As String
            Get
                Return ResourceManager.GetString("AirwayShape", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayShapeDescription() As String
            Get
                Return ResourceManager.GetString("AirwayShapeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwaySize() As String
            Get
                Return ResourceManager.GetString("AirwaySize", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwaySizeProblems() As String
            Get
                Return ResourceManager.GetString("AirwaySizeProblems", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwaysMustBeConnected() As String
            Get
                Return ResourceManager.GetString("AirwaysMustBeConnected", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwaysPastedIntoModel() As String
            Get
                Return ResourceManager.GetString("AirwaysPastedIntoModel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwaysRemoved() As String
            Get
                Return ResourceManager.GetString("AirwaysRemoved", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwaysThatCanBeOptimised() As String
            Get
                Return ResourceManager.GetString("AirwaysThatCanBeOptimised", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwaysUse() As String
            Get
                Return ResourceManager.GetString("AirwaysUse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwaysUseTheFan() As String
            Get
                Return ResourceManager.GetString("AirwaysUseTheFan", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwaysUseTheFrictionValue() As String
            Get
                Return ResourceManager.GetString("AirwaysUseTheFrictionValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwaysUseTheShockValue() As String
            Get
                Return ResourceManager.GetString("AirwaysUseTheShockValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwaysWithThisAttributeWillBeSetToCustomValuesOfTheSameNumberThisCannotBeUndone() As String
            Get
                Return ResourceManager.GetString("AirwaysWithThisAttributeWillBeSetToCustomValuesOfTheSameNumberThisCannotBeUndone", _
                         resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AirwayType() As String
            Get
                Return ResourceManager.GetString("AirwayType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ALL() As String
            Get
                Return ResourceManager.GetString("ALL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AllAirwayLengthsAreNowFixed() As String
            Get
                Return ResourceManager.GetString("AllAirwayLengthsAreNowFixed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AllAirwayLengthsAreNowUnfixedAndRecalculated() As String
            Get
                Return ResourceManager.GetString("AllAirwayLengthsAreNowUnfixedAndRecalculated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AllAirwayNodesNowHaveNames() As String
            Get
                Return ResourceManager.GetString("AllAirwayNodesNowHaveNames", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AllAirways() As String
            Get
                Return ResourceManager.GetString("AllAirways", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AllAirwaysAlreadyUnfixedLengths() As String
            Get
                Return ResourceManager.GetString("AllAirwaysAlreadyUnfixedLengths", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AllAirwaysAreAlreadyFixed() As String
            Get
                Return ResourceManager.GetString("AllAirwaysAreAlreadyFixed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AllAirwaysNowHaveNames() As String
            Get
                Return ResourceManager.GetString("AllAirwaysNowHaveNames", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AllContaminationIsNowBelowThresholdSettingLevels() As String
            Get
                Return ResourceManager.GetString("AllContaminationIsNowBelowThresholdSettingLevels", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AllFiles() As String
            Get
                Return ResourceManager.GetString("AllFiles", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AllocatingASmallerMemoryPortion() As String
            Get
                Return ResourceManager.GetString("AllocatingASmallerMemoryPortion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AllowableError() As String
            Get
                Return ResourceManager.GetString("AllowableError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AllowableErrorDescription() As String
            Get
                Return ResourceManager.GetString("AllowableErrorDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AllQuickViewsRemoved() As String
            Get
                Return ResourceManager.GetString("AllQuickViewsRemoved", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AnalysingDXFFile() As String
            Get
                Return ResourceManager.GetString("AnalysingDXFFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AnalysingFile() As String
            Get
                Return ResourceManager.GetString("AnalysingFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AnalysingSTRFile() As String
            Get
                Return ResourceManager.GetString("AnalysingSTRFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AndLimitTheNumberOfAirwaysDisplayingTextDataByOnlyDisplayingData() As String
            Get
                Return ResourceManager.GetString("AndLimitTheNumberOfAirwaysDisplayingTextDataByOnlyDisplayingData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AndMessage() As String
            Get
                Return ResourceManager.GetString("AndMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AnErrorWasEncounteredDoYouWantToContinue() As String
            Get
                Return ResourceManager.GetString("AnErrorWasEncounteredDoYouWantToContinue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ANewUpdate() As String
            Get
                Return ResourceManager.GetString("ANewUpdate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AnnualPowerSavings() As String
            Get
                Return ResourceManager.GetString("AnnualPowerSavings", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AnomolousPressuresDetectedInNetworkFromPreviousSimulationSolraraVisualNeedsToResetYourNetworkIfThisMessageContinuesPleaseCheckYourNetworkForErrors() As String
            Get
                Return ResourceManager.GetString("AnomolousPressuresDetectedInNetworkFromPreviousSimulationSolraraVisualNeedsToRese" & _
                        "tYourNetworkIfThisMessageContinuesPleaseCheckYourNetworkForErrors", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AntiAliasing() As String
            Get
                Return ResourceManager.GetString("AntiAliasing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AntialiasingCapability() As String
            Get
                Return ResourceManager.GetString("AntialiasingCapability", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AntiAliasingDescription() As String
            Get
                Return ResourceManager.GetString("AntiAliasingDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AnyFansAboveFan() As String
            Get
                Return ResourceManager.GetString("AnyFansAboveFan", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AppliedAttributesTo() As String
            Get
                Return ResourceManager.GetString("AppliedAttributesTo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ApplyAttributes() As String
            Get
                Return ResourceManager.GetString("ApplyAttributes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Area() As String
            Get
                Return ResourceManager.GetString("Area", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AReferencedDXFGraphicObjectDefiningThe3DContourOrSurfaceMustBeLoadedAndVisible() As String
            Get
                Return ResourceManager.GetString("AReferencedDXFGraphicObjectDefiningThe3DContourOrSurfaceMustBeLoadedAndVisible", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AreYouSure() As String
            Get
                Return ResourceManager.GetString("AreYouSure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AreYouSureYouWantToChangeTheSizeOfTheAirway() As String
            Get
                Return ResourceManager.GetString("AreYouSureYouWantToChangeTheSizeOfTheAirway", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AreYouSureYouWantToRemoveCurrentlyUsedAttributes() As String
            Get
                Return ResourceManager.GetString("AreYouSureYouWantToRemoveCurrentlyUsedAttributes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AreYouSureYouWishToProceed() As String
            Get
                Return ResourceManager.GetString("AreYouSureYouWishToProceed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Arrows() As String
            Get
                Return ResourceManager.GetString("Arrows", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ASiteLicenseNumberMustBeEntered() As String
            Get
                Return ResourceManager.GetString("ASiteLicenseNumberMustBeEntered", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Attributes() As String
            Get
                Return ResourceManager.GetString("Attributes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AttributesCloned() As String
            Get
                Return ResourceManager.GetString("AttributesCloned", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AutoBackup() As String
            Get
                Return ResourceManager.GetString("AutoBackup", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AutoBackupDescription() As String
            Get
                Return ResourceManager.GetString("AutoBackupDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AutoBackupTime() As String
            Get
                Return ResourceManager.GetString("AutoBackupTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AutoBackupTimeDescription() As String
            Get
                Return ResourceManager.GetString("AutoBackupTimeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Autocompression() As String
            Get
                Return ResourceManager.GetString("Autocompression", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AutoGrid() As String
            Get
                Return ResourceManager.GetString("AutoGrid", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AutoGridDescription() As String
            Get
                Return ResourceManager.GetString("AutoGridDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AutoLicense() As String
            Get
                Return ResourceManager.GetString("AutoLicense", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AutoLicenseDescription() As String
            Get
                Return ResourceManager.GetString("AutoLicenseDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AutomaticallyIncreasingSolraraGraphicsBufferSize() As String
            Get
                Return ResourceManager.GetString("AutomaticallyIncreasingSolraraGraphicsBufferSize", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AutomaticSensorMonitoringDisabled() As String
            Get
                Return ResourceManager.GetString("AutomaticSensorMonitoringDisabled", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AutomaticSensorMonitoringEnabled() As String
            Get
                Return ResourceManager.GetString("AutomaticSensorMonitoringEnabled", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Autoname() As String
            Get
                Return ResourceManager.GetString("Autoname", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AutoNameAirways() As String
            Get
                Return ResourceManager.GetString("AutoNameAirways", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AutoNameNodes() As String
            Get
                Return ResourceManager.GetString("AutoNameNodes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AutoSimulation() As String
            Get
                Return ResourceManager.GetString("AutoSimulation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AutoSimulationDescription() As String
            Get
                Return ResourceManager.GetString("AutoSimulationDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Average() As String
            Get
                Return ResourceManager.GetString("Average", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BackFaceCulling() As String
            Get
                Return ResourceManager.GetString("BackFaceCulling", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BackFaceCullingDescription() As String
            Get
                Return ResourceManager.GetString("BackFaceCullingDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BackgroundColourBottom() As String
            Get
                Return ResourceManager.GetString("BackgroundColourBottom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BackgroundColourBottomDescription() As String
            Get
                Return ResourceManager.GetString("BackgroundColourBottomDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BackgroundColourTop() As String
            Get
                Return ResourceManager.GetString("BackgroundColourTop", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BackgroundColourTopDescription() As String
            Get
                Return ResourceManager.GetString("BackgroundColourTopDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BackgroundPictureTinting() As String
            Get
                Return ResourceManager.GetString("BackgroundPictureTinting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BackgroundPictureTintingDescription() As String
            Get
                Return ResourceManager.GetString("BackgroundPictureTintingDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BackgroundPictureType() As String
            Get
                Return ResourceManager.GetString("BackgroundPictureType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BackgroundPictureTypeDescription() As String
            Get
                Return ResourceManager.GetString("BackgroundPictureTypeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BarometricP() As String
            Get
                Return ResourceManager.GetString("BarometricP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BarometricPExit() As String
            Get
                Return ResourceManager.GetString("BarometricPExit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BarometricPressure() As String
            Get
                Return ResourceManager.GetString("BarometricPressure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Bind() As String
            Get
                Return ResourceManager.GetString("Bind", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BindingsOfAirwaysAnd() As String
            Get
                Return ResourceManager.GetString("BindingsOfAirwaysAnd", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BindingsOfNearbyNodesAnd() As String
            Get
                Return ResourceManager.GetString("BindingsOfNearbyNodesAnd", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BindNodes() As String
            Get
                Return ResourceManager.GetString("BindNodes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BitSolraraVisualNotFound() As String
            Get
                Return ResourceManager.GetString("BitSolraraVisualNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Blocked() As String
            Get
                Return ResourceManager.GetString("Blocked", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Boost() As String
            Get
                Return ResourceManager.GetString("Boost", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BoostSP() As String
            Get
                Return ResourceManager.GetString("BoostSP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Brightness() As String
            Get
                Return ResourceManager.GetString("Brightness", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BrightnessDescription() As String
            Get
                Return ResourceManager.GetString("BrightnessDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BrokenRock() As String
            Get
                Return ResourceManager.GetString("BrokenRock", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BuildPreviewedRamp() As String
            Get
                Return ResourceManager.GetString("BuildPreviewedRamp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CalculateVRT() As String
            Get
                Return ResourceManager.GetString("CalculateVRT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Calculating() As String
            Get
                Return ResourceManager.GetString("Calculating", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Cancel() As String
            Get
                Return ResourceManager.GetString("Cancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CannotAllocateSufficientMemoryForReservedGraphicsElements() As String
            Get
                Return ResourceManager.GetString("CannotAllocateSufficientMemoryForReservedGraphicsElements", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CannotChangeTheBasicViewNames() As String
            Get
                Return ResourceManager.GetString("CannotChangeTheBasicViewNames", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CannotChangeThisItemName() As String
            Get
                Return ResourceManager.GetString("CannotChangeThisItemName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CannotDeleteANodeWithMultipleAttachedAirways() As String
            Get
                Return ResourceManager.GetString("CannotDeleteANodeWithMultipleAttachedAirways", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CannotFindExamplesFolder() As String
            Get
                Return ResourceManager.GetString("CannotFindExamplesFolder", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CannotFindFile() As String
            Get
                Return ResourceManager.GetString("CannotFindFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CannotMergeFile() As String
            Get
                Return ResourceManager.GetString("CannotMergeFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CannotOpenHelpFileEnsureAdobeAcrobatViewerIsInstalled() As String
            Get
                Return ResourceManager.GetString("CannotOpenHelpFileEnsureAdobeAcrobatViewerIsInstalled", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CannotReDoAnyMoreSteps() As String
            Get
                Return ResourceManager.GetString("CannotReDoAnyMoreSteps", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CannotReserveSufficientMemoryForAirways() As String
            Get
                Return ResourceManager.GetString("CannotReserveSufficientMemoryForAirways", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CannotUndoAnyMoreSteps() As String
            Get
                Return ResourceManager.GetString("CannotUndoAnyMoreSteps", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CarbonParticulateConcentrationPerUnitOfAir() As String
            Get
                Return ResourceManager.GetString("CarbonParticulateConcentrationPerUnitOfAir", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CAUTION() As String
            Get
                Return ResourceManager.GetString("CAUTION", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ChangingShockTypes() As String
            Get
                Return ResourceManager.GetString("ChangingShockTypes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CheckTheMineElevationMatchsTheSettingValuesAndTemperaturesPressureAndFlowsAppearReasonable() As String
            Get
                Return ResourceManager.GetString("CheckTheMineElevationMatchsTheSettingValuesAndTemperaturesPressureAndFlowsAppearR" & _
                        "easonable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ChineseLanguageNotSupportedInThisVersionPleaseContactAdminSolraraComForFurtherInformation() As String
            Get
                Return ResourceManager.GetString("ChineseLanguageNotSupportedInThisVersionPleaseContactAdminSolraraComForFurtherInfo" & _
                        "rmation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ClickBoxToViewOrHideRightClickToEditName() As String
            Get
                Return ResourceManager.GetString("ClickBoxToViewOrHideRightClickToEditName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ClickLabelToMakeActiveInREDClickBoxToViewOrHideRightClickToEditName() As String
            Get
                Return ResourceManager.GetString("ClickLabelToMakeActiveInREDClickBoxToViewOrHideRightClickToEditName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ClickOrFenceAirwaySToApply() As String
            Get
                Return ResourceManager.GetString("ClickOrFenceAirwaySToApply", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ClickWindowForMoreInformation() As String
            Get
                Return ResourceManager.GetString("ClickWindowForMoreInformation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ClickYESIfYouWouldLikeToSeeTheUpdateLog() As String
            Get
                Return ResourceManager.GetString("ClickYESIfYouWouldLikeToSeeTheUpdateLog", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ClonedAttributes() As String
            Get
                Return ResourceManager.GetString("ClonedAttributes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CloneOptions() As String
            Get
                Return ResourceManager.GetString("CloneOptions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CollarTotalPressure() As String
            Get
                Return ResourceManager.GetString("CollarTotalPressure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CollarTP() As String
            Get
                Return ResourceManager.GetString("CollarTP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Colours() As String
            Get
                Return ResourceManager.GetString("Colours", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ColourTextAirway() As String
            Get
                Return ResourceManager.GetString("ColourTextAirway", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ColourTextAirwayDescription() As String
            Get
                Return ResourceManager.GetString("ColourTextAirwayDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ColourTextData() As String
            Get
                Return ResourceManager.GetString("ColourTextData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ColourTextDataDescription() As String
            Get
                Return ResourceManager.GetString("ColourTextDataDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ColourTextNode() As String
            Get
                Return ResourceManager.GetString("ColourTextNode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ColourTextNodeDescription() As String
            Get
                Return ResourceManager.GetString("ColourTextNodeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Combined() As String
            Get
                Return ResourceManager.GetString("Combined", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Completed() As String
            Get
                Return ResourceManager.GetString("Completed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ComponentsInherited() As String
            Get
                Return ResourceManager.GetString("ComponentsInherited", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Compressible() As String
            Get
                Return ResourceManager.GetString("Compressible", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CompressibleAirflows() As String
            Get
                Return ResourceManager.GetString("CompressibleAirflows", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CompressibleAirflowsAndNaturalVentilationAreNotSupportedInTheStandardVersionSwitchingToIncompressibleFlows() As String
            Get
                Return ResourceManager.GetString("CompressibleAirflowsAndNaturalVentilationAreNotSupportedInTheStandardVersionSwitch" & _
                        "ingToIncompressibleFlows", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CompressibleAirflowsDescription() As String
            Get
                Return ResourceManager.GetString("CompressibleAirflowsDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ComputerMemory() As String
            Get
                Return ResourceManager.GetString("ComputerMemory", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ComputerNetwork() As String
            Get
                Return ResourceManager.GetString("ComputerNetwork", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Conductivity() As String
            Get
                Return ResourceManager.GetString("Conductivity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ConstructRamp() As String
            Get
                Return ResourceManager.GetString("ConstructRamp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ContactAdminSolraraComForAssistance() As String
            Get
                Return ResourceManager.GetString("ContactAdminSolraraComForAssistance", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ContactAdminSolraraComIfYouRequireFurtherInformation() As String
            Get
                Return ResourceManager.GetString("ContactAdminSolraraComIfYouRequireFurtherInformation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ContactLicenseSolraraComToResolveAnyLicensingIssues() As String
            Get
                Return ResourceManager.GetString("ContactLicenseSolraraComToResolveAnyLicensingIssues", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
