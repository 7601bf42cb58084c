Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property msgEditAIRBEINGFORCEDBACK() As String
            Get
                Return ResourceManager.GetString("msgEditAIRBEINGFORCEDBACK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditAirDensity() As String
            Get
                Return ResourceManager.GetString("msgEditAirDensity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditAirSimulation() As String
            Get
                Return ResourceManager.GetString("msgEditAirSimulation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditAirway() As String
            Get
                Return ResourceManager.GetString("msgEditAirway", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditAirwayEvase() As String
            Get
                Return ResourceManager.GetString("msgEditAirwayEvase", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditAIRWAYINFORMATION() As String
            Get
                Return ResourceManager.GetString("msgEditAIRWAYINFORMATION", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditAirwayResistance() As String
            Get
                Return ResourceManager.GetString("msgEditAirwayResistance", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditairwaysAreyousureyouwishtoprocede() As String
            Get
                Return ResourceManager.GetString("msgEditairwaysAreyousureyouwishtoprocede", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditairwaysSelected() As String
            Get
                Return ResourceManager.GetString("msgEditairwaysSelected", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditaiwaysselected() As String
            Get
                Return ResourceManager.GetString("msgEditaiwaysselected", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditAnnualCost() As String
            Get
                Return ResourceManager.GetString("msgEditAnnualCost", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditAuto() As String
            Get
                Return ResourceManager.GetString("msgEditAuto", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditAverageAirflow() As String
            Get
                Return ResourceManager.GetString("msgEditAverageAirflow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditBaroPressures() As String
            Get
                Return ResourceManager.GetString("msgEditBaroPressures", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditCondensate() As String
            Get
                Return ResourceManager.GetString("msgEditCondensate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditCondense() As String
            Get
                Return ResourceManager.GetString("msgEditCondense", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditContainedEnergy() As String
            Get
                Return ResourceManager.GetString("msgEditContainedEnergy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditContamSimulation() As String
            Get
                Return ResourceManager.GetString("msgEditContamSimulation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditCoordEntry() As String
            Get
                Return ResourceManager.GetString("msgEditCoordEntry", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditCoordExit() As String
            Get
                Return ResourceManager.GetString("msgEditCoordExit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditCost() As String
            Get
                Return ResourceManager.GetString("msgEditCost", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditCustom() As String
            Get
                Return ResourceManager.GetString("msgEditCustom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditDiameter() As String
            Get
                Return ResourceManager.GetString("msgEditDiameter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditDimensions() As String
            Get
                Return ResourceManager.GetString("msgEditDimensions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditDutyFSP() As String
            Get
                Return ResourceManager.GetString("msgEditDutyFSP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditDutyFTP() As String
            Get
                Return ResourceManager.GetString("msgEditDutyFTP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditEDIT() As String
            Get
                Return ResourceManager.GetString("msgEditEDIT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditEditChanges() As String
            Get
                Return ResourceManager.GetString("msgEditEditChanges", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditEditError() As String
            Get
                Return ResourceManager.GetString("msgEditEditError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditEfficiency() As String
            Get
                Return ResourceManager.GetString("msgEditEfficiency", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditEfficiencyCurve() As String
            Get
                Return ResourceManager.GetString("msgEditEfficiencyCurve", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MsgEditEfficiencyREV() As String
            Get
                Return ResourceManager.GetString("MsgEditEfficiencyREV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditelectrical() As String
            Get
                Return ResourceManager.GetString("msgEditelectrical", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditelectrical1() As String
            Get
                Return ResourceManager.GetString("msgEditelectrical1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditEntry() As String
            Get
                Return ResourceManager.GetString("msgEditEntry", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditEquivalentresistance() As String
            Get
                Return ResourceManager.GetString("msgEditEquivalentresistance", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditEvaséscanonlybeused() As String
            Get
                Return ResourceManager.GetString("msgEditEvaséscanonlybeused", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditExit() As String
            Get
                Return ResourceManager.GetString("msgEditExit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditFanEvase() As String
            Get
                Return ResourceManager.GetString("msgEditFanEvase", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditFanPowerAll() As String
            Get
                Return ResourceManager.GetString("msgEditFanPowerAll", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditFanPressure() As String
            Get
                Return ResourceManager.GetString("msgEditFanPressure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditfans() As String
            Get
                Return ResourceManager.GetString("msgEditfans", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditFansmustbemodified() As String
            Get
                Return ResourceManager.GetString("msgEditFansmustbemodified", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditFanSpeed() As String
            Get
                Return ResourceManager.GetString("msgEditFanSpeed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditFANSWITCHEDOFF() As String
            Get
                Return ResourceManager.GetString("msgEditFANSWITCHEDOFF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditFixFlow() As String
            Get
                Return ResourceManager.GetString("msgEditFixFlow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditFixFlowCost() As String
            Get
                Return ResourceManager.GetString("msgEditFixFlowCost", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditFixFlowPower() As String
            Get
                Return ResourceManager.GetString("msgEditFixFlowPower", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditFixFlowPressure() As String
            Get
                Return ResourceManager.GetString("msgEditFixFlowPressure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditFixPressure() As String
            Get
                Return ResourceManager.GetString("msgEditFixPressure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditFixresistance() As String
            Get
                Return ResourceManager.GetString("msgEditFixresistance", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditFlow() As String
            Get
                Return ResourceManager.GetString("msgEditFlow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditFrictionFactor() As String
            Get
                Return ResourceManager.GetString("msgEditFrictionFactor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditFSP() As String
            Get
                Return ResourceManager.GetString("msgEditFSP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditFTP() As String
            Get
                Return ResourceManager.GetString("msgEditFTP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditGroupeditisabouttomodify() As String
            Get
                Return ResourceManager.GetString("msgEditGroupeditisabouttomodify", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditHeataddition() As String
            Get
                Return ResourceManager.GetString("msgEditHeataddition", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditHeatadditiontotal() As String
            Get
                Return ResourceManager.GetString("msgEditHeatadditiontotal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditHeatSimulation() As String
            Get
                Return ResourceManager.GetString("msgEditHeatSimulation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditIndex() As String
            Get
                Return ResourceManager.GetString("msgEditIndex", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditIndividualFanStaticPressureCurve() As String
            Get
                Return ResourceManager.GetString("msgEditIndividualFanStaticPressureCurve", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditIndividualFanTotalPressureCurve() As String
            Get
                Return ResourceManager.GetString("msgEditIndividualFanTotalPressureCurve", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditInducedPressure() As String
            Get
                Return ResourceManager.GetString("msgEditInducedPressure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditinparallel() As String
            Get
                Return ResourceManager.GetString("msgEditinparallel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditinseries() As String
            Get
                Return ResourceManager.GetString("msgEditinseries", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditInstalationFactor() As String
            Get
                Return ResourceManager.GetString("msgEditInstalationFactor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditItem() As String
            Get
                Return ResourceManager.GetString("msgEditItem", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditJetFan() As String
            Get
                Return ResourceManager.GetString("msgEditJetFan", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditJetFanTurnedOff() As String
            Get
                Return ResourceManager.GetString("msgEditJetFanTurnedOff", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditlatent() As String
            Get
                Return ResourceManager.GetString("msgEditlatent", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditLayers() As String
            Get
                Return ResourceManager.GetString("msgEditLayers", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditLength() As String
            Get
                Return ResourceManager.GetString("msgEditLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditLoad() As String
            Get
                Return ResourceManager.GetString("msgEditLoad", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditManualaddition() As String
            Get
                Return ResourceManager.GetString("msgEditManualaddition", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditMassFlow() As String
            Get
                Return ResourceManager.GetString("msgEditMassFlow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditMOTORREVERSED() As String
            Get
                Return ResourceManager.GetString("msgEditMOTORREVERSED", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditMultipleairwaysedit() As String
            Get
                Return ResourceManager.GetString("msgEditMultipleairwaysedit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditNames() As String
            Get
                Return ResourceManager.GetString("msgEditNames", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditNEGATED() As String
            Get
                Return ResourceManager.GetString("msgEditNEGATED", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditNil() As String
            Get
                Return ResourceManager.GetString("msgEditNil", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditNoFanorFixPresent() As String
            Get
                Return ResourceManager.GetString("msgEditNoFanorFixPresent", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditNone() As String
            Get
                Return ResourceManager.GetString("msgEditNone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditOnlyvalidforAutosetting() As String
            Get
                Return ResourceManager.GetString("msgEditOnlyvalidforAutosetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditPerimeter() As String
            Get
                Return ResourceManager.GetString("msgEditPerimeter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditPower() As String
            Get
                Return ResourceManager.GetString("msgEditPower", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditPowerCurve() As String
            Get
                Return ResourceManager.GetString("msgEditPowerCurve", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditPowerEstimate() As String
            Get
                Return ResourceManager.GetString("msgEditPowerEstimate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MsgEditPowerREV() As String
            Get
                Return ResourceManager.GetString("MsgEditPowerREV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditPressure() As String
            Get
                Return ResourceManager.GetString("msgEditPressure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditPressureChange() As String
            Get
                Return ResourceManager.GetString("msgEditPressureChange", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MsgEditPressureREV() As String
            Get
                Return ResourceManager.GetString("MsgEditPressureREV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditpressureTurnedOff() As String
            Get
                Return ResourceManager.GetString("msgEditpressureTurnedOff", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditPreventdirectionchange() As String
            Get
                Return ResourceManager.GetString("msgEditPreventdirectionchange", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditQuantity() As String
            Get
                Return ResourceManager.GetString("msgEditQuantity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditRegulatorPressure() As String
            Get
                Return ResourceManager.GetString("msgEditRegulatorPressure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditRelativeHumidity() As String
            Get
                Return ResourceManager.GetString("msgEditRelativeHumidity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditRelativePressures() As String
            Get
                Return ResourceManager.GetString("msgEditRelativePressures", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditRestrictdirectionchange() As String
            Get
                Return ResourceManager.GetString("msgEditRestrictdirectionchange", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditRpm() As String
            Get
                Return ResourceManager.GetString("msgEditRpm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditSavechanges() As String
            Get
                Return ResourceManager.GetString("msgEditSavechanges", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditSelectA() As String
            Get
                Return ResourceManager.GetString("msgEditSelectA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditSelectB() As String
            Get
                Return ResourceManager.GetString("msgEditSelectB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditSelectC() As String
            Get
                Return ResourceManager.GetString("msgEditSelectC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditSelectD() As String
            Get
                Return ResourceManager.GetString("msgEditSelectD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditSelectE() As String
            Get
                Return ResourceManager.GetString("msgEditSelectE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditSelectF() As String
            Get
                Return ResourceManager.GetString("msgEditSelectF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditSelectG() As String
            Get
                Return ResourceManager.GetString("msgEditSelectG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditSelectH() As String
            Get
                Return ResourceManager.GetString("msgEditSelectH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditSelectI() As String
            Get
                Return ResourceManager.GetString("msgEditSelectI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditSelectJ() As String
            Get
                Return ResourceManager.GetString("msgEditSelectJ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditSelectK() As String
            Get
                Return ResourceManager.GetString("msgEditSelectK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditSelectL() As String
            Get
                Return ResourceManager.GetString("msgEditSelectL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditSelectM() As String
            Get
                Return ResourceManager.GetString("msgEditSelectM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditsensible() As String
            Get
                Return ResourceManager.GetString("msgEditsensible", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditshaft() As String
            Get
                Return ResourceManager.GetString("msgEditshaft", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditShockEqv() As String
            Get
                Return ResourceManager.GetString("msgEditShockEqv", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditShockLoss() As String
            Get
                Return ResourceManager.GetString("msgEditShockLoss", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditShockX() As String
            Get
                Return ResourceManager.GetString("msgEditShockX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditSigmaHeat() As String
            Get
                Return ResourceManager.GetString("msgEditSigmaHeat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditSimdensity() As String
            Get
                Return ResourceManager.GetString("msgEditSimdensity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditSTALLED() As String
            Get
                Return ResourceManager.GetString("msgEditSTALLED", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditSUMofLosses() As String
            Get
                Return ResourceManager.GetString("msgEditSUMofLosses", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditTemperatures() As String
            Get
                Return ResourceManager.GetString("msgEditTemperatures", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditThrust() As String
            Get
                Return ResourceManager.GetString("msgEditThrust", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditto() As String
            Get
                Return ResourceManager.GetString("msgEditto", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditTotalevasecrosssectional() As String
            Get
                Return ResourceManager.GetString("msgEditTotalevasecrosssectional", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditTurnedOff() As String
            Get
                Return ResourceManager.GetString("msgEditTurnedOff", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditVelocityFactor() As String
            Get
                Return ResourceManager.GetString("msgEditVelocityFactor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditWallFrictionLoss() As String
            Get
                Return ResourceManager.GetString("msgEditWallFrictionLoss", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgEditWidth() As String
            Get
                Return ResourceManager.GetString("msgEditWidth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseActivationcancelled() As String
            Get
                Return ResourceManager.GetString("msgLicenseActivationcancelled", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseActivationnotsuccessful() As String
            Get
                Return ResourceManager.GetString("msgLicenseActivationnotsuccessful", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseActivationsuccessful() As String
            Get
                Return ResourceManager.GetString("msgLicenseActivationsuccessful", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseAlllicensescurrentlyinuse() As String
            Get
                Return ResourceManager.GetString("msgLicenseAlllicensescurrentlyinuse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseAnactivatedlicenseisnotpresent() As String
            Get
                Return ResourceManager.GetString("msgLicenseAnactivatedlicenseisnotpresent", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseby() As String
            Get
                Return ResourceManager.GetString("msgLicenseby", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseCommunicatingwithSolraraServer() As String
            Get
                Return ResourceManager.GetString("msgLicenseCommunicatingwithSolraraServer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseCompanynamenotvalid() As String
            Get
                Return ResourceManager.GetString("msgLicenseCompanynamenotvalid", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseConnectingtolicenseserver() As String
            Get
                Return ResourceManager.GetString("msgLicenseConnectingtolicenseserver", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseDeletelocallicense() As String
            Get
                Return ResourceManager.GetString("msgLicenseDeletelocallicense", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseEnsureyouhave() As String
            Get
                Return ResourceManager.GetString("msgLicenseEnsureyouhave", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseEnterproxyserverauthenticationloginname() As String
            Get
                Return ResourceManager.GetString("msgLicenseEnterproxyserverauthenticationloginname", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseEnterproxyserverauthenticationpassword() As String
            Get
                Return ResourceManager.GetString("msgLicenseEnterproxyserverauthenticationpassword", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseEnterproxyserverdomain() As String
            Get
                Return ResourceManager.GetString("msgLicenseEnterproxyserverdomain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseEntertheTrainingDate() As String
            Get
                Return ResourceManager.GetString("msgLicenseEntertheTrainingDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseEntertheUniversityNetworkName() As String
            Get
                Return ResourceManager.GetString("msgLicenseEntertheUniversityNetworkName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseEvaluationlicensehasexpired() As String
            Get
                Return ResourceManager.GetString("msgLicenseEvaluationlicensehasexpired", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseExistingregistrationcodescannotbeshown() As String
            Get
                Return ResourceManager.GetString("msgLicenseExistingregistrationcodescannotbeshown", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseExpired() As String
            Get
                Return ResourceManager.GetString("msgLicenseExpired", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseFilenamenotvalid() As String
            Get
                Return ResourceManager.GetString("msgLicenseFilenamenotvalid", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseFormerror() As String
            Get
                Return ResourceManager.GetString("msgLicenseFormerror", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseHideDigits() As String
            Get
                Return ResourceManager.GetString("msgLicenseHideDigits", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseIncorrectregistrationcodelength() As String
            Get
                Return ResourceManager.GetString("msgLicenseIncorrectregistrationcodelength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseInvalidactivation() As String
            Get
                Return ResourceManager.GetString("msgLicenseInvalidactivation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseInvalidemailaddress() As String
            Get
                Return ResourceManager.GetString("msgLicenseInvalidemailaddress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseInvalidregistrationcode() As String
            Get
                Return ResourceManager.GetString("msgLicenseInvalidregistrationcode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseisactivated() As String
            Get
                Return ResourceManager.GetString("msgLicenseisactivated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseLicenseappearstobenolongervalid() As String
            Get
                Return ResourceManager.GetString("msgLicenseLicenseappearstobenolongervalid", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseLicensedetailserrorsencountered() As String
            Get
                Return ResourceManager.GetString("msgLicenseLicensedetailserrorsencountered", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseLicensehasexpired() As String
            Get
                Return ResourceManager.GetString("msgLicenseLicensehasexpired", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseLicenseisnolongervalid() As String
            Get
                Return ResourceManager.GetString("msgLicenseLicenseisnolongervalid", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseLicensenotactivated() As String
            Get
                Return ResourceManager.GetString("msgLicenseLicensenotactivated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseLicenseNotFoundOnServer() As String
            Get
                Return ResourceManager.GetString("msgLicenseLicenseNotFoundOnServer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseLicenseNumber() As String
            Get
                Return ResourceManager.GetString("msgLicenseLicenseNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseLicensereleaseerror() As String
            Get
                Return ResourceManager.GetString("msgLicenseLicensereleaseerror", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenselicensesavailable() As String
            Get
                Return ResourceManager.GetString("msgLicenselicensesavailable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseLicenseservercouldnotbeupdated() As String
            Get
                Return ResourceManager.GetString("msgLicenseLicenseservercouldnotbeupdated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenselicensesremaining() As String
            Get
                Return ResourceManager.GetString("msgLicenselicensesremaining", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseLicensesuccessfullyactivated() As String
            Get
                Return ResourceManager.GetString("msgLicenseLicensesuccessfullyactivated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseLicensesuccessfullyreleased() As String
            Get
                Return ResourceManager.GetString("msgLicenseLicensesuccessfullyreleased", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseLicensewasnotfoundonthiscomputer() As String
            Get
                Return ResourceManager.GetString("msgLicenseLicensewasnotfoundonthiscomputer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseManuallicenseactivation() As String
            Get
                Return ResourceManager.GetString("msgLicenseManuallicenseactivation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseManuallicenserequest() As String
            Get
                Return ResourceManager.GetString("msgLicenseManuallicenserequest", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseManuallicensesave() As String
            Get
                Return ResourceManager.GetString("msgLicenseManuallicensesave", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseNetworkName() As String
            Get
                Return ResourceManager.GetString("msgLicenseNetworkName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseNoLicenseActivated() As String
            Get
                Return ResourceManager.GetString("msgLicenseNoLicenseActivated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseNolicensecouldbefoundontheserver() As String
            Get
                Return ResourceManager.GetString("msgLicenseNolicensecouldbefoundontheserver", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseNolicensetosave() As String
            Get
                Return ResourceManager.GetString("msgLicenseNolicensetosave", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicensePleaseemailthefile() As String
            Get
                Return ResourceManager.GetString("msgLicensePleaseemailthefile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseProblemconnectingwithserver() As String
            Get
                Return ResourceManager.GetString("msgLicenseProblemconnectingwithserver", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseProxyauthenticationlogin() As String
            Get
                Return ResourceManager.GetString("msgLicenseProxyauthenticationlogin", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseProxyauthenticationpassword() As String
            Get
                Return ResourceManager.GetString("msgLicenseProxyauthenticationpassword", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseProxydomain() As String
            Get
                Return ResourceManager.GetString("msgLicenseProxydomain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseProxyDomainWarningthistoolshouldonlybeused() As String
            Get
                Return ResourceManager.GetString("msgLicenseProxyDomainWarningthistoolshouldonlybeused", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseProxyLogin() As String
            Get
                Return ResourceManager.GetString("msgLicenseProxyLogin", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseProxyLoginWarningthistoolshouldonlybeused() As String
            Get
                Return ResourceManager.GetString("msgLicenseProxyLoginWarningthistoolshouldonlybeused", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseProxyPassword() As String
            Get
                Return ResourceManager.GetString("msgLicenseProxyPassword", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseProxyPasswordWarningthistoolshouldonlybeused() As String
            Get
                Return ResourceManager.GetString("msgLicenseProxyPasswordWarningthistoolshouldonlybeused", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseProxyserver() As String
            Get
                Return ResourceManager.GetString("msgLicenseProxyserver", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseProxyServerWarningthistoolshouldonlybeused() As String
            Get
                Return ResourceManager.GetString("msgLicenseProxyServerWarningthistoolshouldonlybeused", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseRevertToView() As String
            Get
                Return ResourceManager.GetString("msgLicenseRevertToView", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseSavetherequestfile() As String
            Get
                Return ResourceManager.GetString("msgLicenseSavetherequestfile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseShowDigits() As String
            Get
                Return ResourceManager.GetString("msgLicenseShowDigits", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseSitenamenotvalid() As String
            Get
                Return ResourceManager.GetString("msgLicenseSitenamenotvalid", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseSuccessfulactivation() As String
            Get
                Return ResourceManager.GetString("msgLicenseSuccessfulactivation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseThankyoufortrialingSolraraVisual() As String
            Get
                Return ResourceManager.GetString("msgLicenseThankyoufortrialingSolraraVisual", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseTheitemcodecannotbeempty() As String
            Get
                Return ResourceManager.GetString("msgLicenseTheitemcodecannotbeempty", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseThelicensehasalreadybeenreleasedandisavailable() As String
            Get
                Return ResourceManager.GetString("msgLicenseThelicensehasalreadybeenreleasedandisavailable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseThelicenseiscurrentlyinuse() As String
            Get
                Return ResourceManager.GetString("msgLicenseThelicenseiscurrentlyinuse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseSolraraLicenseActivation() As String
            Get
                Return ResourceManager.GetString("msgLicenseSolraraLicenseActivation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseSolraraLicenseRequest() As String
            Get
                Return ResourceManager.GetString("msgLicenseSolraraLicenseRequest", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseVersiontypenotsupported() As String
            Get
                Return ResourceManager.GetString("msgLicenseVersiontypenotsupported", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseWARNINGThiswillremovealllocallicenses() As String
            Get
                Return ResourceManager.GetString("msgLicenseWARNINGThiswillremovealllocallicenses", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msgLicenseYouwillneedtoloadtheactivationfile() As String
            Get
                Return ResourceManager.GetString("msgLicenseYouwillneedtoloadtheactivationfile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MultiHeatIterations() As String
            Get
                Return ResourceManager.GetString("MultiHeatIterations", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MultiHeatIterationsDescription() As String
            Get
                Return ResourceManager.GetString("MultiHeatIterationsDescription", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
