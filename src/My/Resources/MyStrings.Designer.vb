Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class MyStrings

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("CoinTracer.MyStrings", GetType(MyStrings).Assembly)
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
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property apiDataDefaultName() As String
            Get
                Return ResourceManager.GetString("apiDataDefaultName", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property apiDataInvalidKeyError() As String
            Get
                Return ResourceManager.GetString("apiDataInvalidKeyError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property apiDataInvalidSecretError() As String
            Get
                Return ResourceManager.GetString("apiDataInvalidSecretError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property apiDataMissingCurrenciesBfxError() As String
            Get
                Return ResourceManager.GetString("apiDataMissingCurrenciesBfxError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property apiDataMissingPlatformError() As String
            Get
                Return ResourceManager.GetString("apiDataMissingPlatformError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property apiDataMsgAskPasswordProtection() As String
            Get
                Return ResourceManager.GetString("apiDataMsgAskPasswordProtection", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property apiDataMsgAskPasswordProtectionTitle() As String
            Get
                Return ResourceManager.GetString("apiDataMsgAskPasswordProtectionTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property apiDataMsgResetPasswordProtection() As String
            Get
                Return ResourceManager.GetString("apiDataMsgResetPasswordProtection", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property apiDataMsgResetPasswordProtectionButton1() As String
            Get
                Return ResourceManager.GetString("apiDataMsgResetPasswordProtectionButton1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property apiDataMsgResetPasswordProtectionDone() As String
            Get
                Return ResourceManager.GetString("apiDataMsgResetPasswordProtectionDone", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property apiDataMsgResetPasswordProtectionDoneTitle() As String
            Get
                Return ResourceManager.GetString("apiDataMsgResetPasswordProtectionDoneTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property apiDataMsgResetPasswordProtectionLeft() As String
            Get
                Return ResourceManager.GetString("apiDataMsgResetPasswordProtectionLeft", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property apiDataMsgResetPasswordProtectionLeftTitle() As String
            Get
                Return ResourceManager.GetString("apiDataMsgResetPasswordProtectionLeftTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property apiDataMsgResetPasswordProtectionTitle() As String
            Get
                Return ResourceManager.GetString("apiDataMsgResetPasswordProtectionTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property apiDataMsgWrongPassword() As String
            Get
                Return ResourceManager.GetString("apiDataMsgWrongPassword", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property apiDataMsgWrongPasswordTitle() As String
            Get
                Return ResourceManager.GetString("apiDataMsgWrongPasswordTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property calcGainingsFinalWriteToDbMessage() As String
            Get
                Return ResourceManager.GetString("calcGainingsFinalWriteToDbMessage", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property calcGainingsInitProgressMessage() As String
            Get
                Return ResourceManager.GetString("calcGainingsInitProgressMessage", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property calcGainingsIntermediateWriteToDbMessage() As String
            Get
                Return ResourceManager.GetString("calcGainingsIntermediateWriteToDbMessage", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property calcGainingsProgressMessage() As String
            Get
                Return ResourceManager.GetString("calcGainingsProgressMessage", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cancel() As String
            Get
                Return ResourceManager.GetString("Cancel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ctrlTradeCoreDataErrorImportPlatform() As String
            Get
                Return ResourceManager.GetString("ctrlTradeCoreDataErrorImportPlatform", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ctrlTradeCoreDataErrorSourceAccount() As String
            Get
                Return ResourceManager.GetString("ctrlTradeCoreDataErrorSourceAccount", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ctrlTradeCoreDataErrorSourcePlatform() As String
            Get
                Return ResourceManager.GetString("ctrlTradeCoreDataErrorSourcePlatform", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ctrlTradeCoreDataErrorTargetAccount() As String
            Get
                Return ResourceManager.GetString("ctrlTradeCoreDataErrorTargetAccount", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ctrlTradeCoreDataErrorTargetPlatform() As String
            Get
                Return ResourceManager.GetString("ctrlTradeCoreDataErrorTargetPlatform", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ctrlTradeCoreDataErrorTradeType() As String
            Get
                Return ResourceManager.GetString("ctrlTradeCoreDataErrorTradeType", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsCoin4CoinAware() As String
            Get
                Return ResourceManager.GetString("cvsCoin4CoinAware", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsCoin4CoinAwareness() As String
            Get
                Return ResourceManager.GetString("cvsCoin4CoinAwareness", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsCoin4CoinUnaware() As String
            Get
                Return ResourceManager.GetString("cvsCoin4CoinUnaware", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsFifo() As String
            Get
                Return ResourceManager.GetString("cvsFifo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsFifoLong() As String
            Get
                Return ResourceManager.GetString("cvsFifoLong", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsGoupLabelAbove1Year() As String
            Get
                Return ResourceManager.GetString("cvsGoupLabelAbove1Year", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsGoupLabelBelow1Year() As String
            Get
                Return ResourceManager.GetString("cvsGoupLabelBelow1Year", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsGoupLabelDefault() As String
            Get
                Return ResourceManager.GetString("cvsGoupLabelDefault", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsHifo() As String
            Get
                Return ResourceManager.GetString("cvsHifo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsHifoLong() As String
            Get
                Return ResourceManager.GetString("cvsHifoLong", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsInOutTolerance() As String
            Get
                Return ResourceManager.GetString("cvsInOutTolerance", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsLifo() As String
            Get
                Return ResourceManager.GetString("cvsLifo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsLifoLong() As String
            Get
                Return ResourceManager.GetString("cvsLifoLong", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsLofo() As String
            Get
                Return ResourceManager.GetString("cvsLofo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsLofoLong() As String
            Get
                Return ResourceManager.GetString("cvsLofoLong", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsNoPreferrationCvs() As String
            Get
                Return ResourceManager.GetString("cvsNoPreferrationCvs", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsPrefAbove1Year1Cvs() As String
            Get
                Return ResourceManager.GetString("cvsPrefAbove1Year1Cvs", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsPrefAbove1Year2Cvs() As String
            Get
                Return ResourceManager.GetString("cvsPrefAbove1Year2Cvs", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsPrefBelow1Year1Cvs() As String
            Get
                Return ResourceManager.GetString("cvsPrefBelow1Year1Cvs", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsPrefBelow1Year2Cvs() As String
            Get
                Return ResourceManager.GetString("cvsPrefBelow1Year2Cvs", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsScenarioC4C() As String
            Get
                Return ResourceManager.GetString("cvsScenarioC4C", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsScenarioC4F() As String
            Get
                Return ResourceManager.GetString("cvsScenarioC4F", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsScenarioLongTermPeriod() As String
            Get
                Return ResourceManager.GetString("cvsScenarioLongTermPeriod", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsScenarioW2X() As String
            Get
                Return ResourceManager.GetString("cvsScenarioW2X", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsScenarioWithdrawal() As String
            Get
                Return ResourceManager.GetString("cvsScenarioWithdrawal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsScenarioX2W() As String
            Get
                Return ResourceManager.GetString("cvsScenarioX2W", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsScenarioX2X() As String
            Get
                Return ResourceManager.GetString("cvsScenarioX2X", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsWalletAware() As String
            Get
                Return ResourceManager.GetString("cvsWalletAware", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsWalletAwareness() As String
            Get
                Return ResourceManager.GetString("cvsWalletAwareness", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cvsWalletUnaware() As String
            Get
                Return ResourceManager.GetString("cvsWalletUnaware", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property dbStrftimeFormat() As String
            Get
                Return ResourceManager.GetString("dbStrftimeFormat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property dbUpdateMsgReportReset() As String
            Get
                Return ResourceManager.GetString("dbUpdateMsgReportReset", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property disclaimerNotErrorFreeNoWarranty() As String
            Get
                Return ResourceManager.GetString("disclaimerNotErrorFreeNoWarranty", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property disclaimerNoWarranty() As String
            Get
                Return ResourceManager.GetString("disclaimerNoWarranty", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property disclaimerTaxingUnclear() As String
            Get
                Return ResourceManager.GetString("disclaimerTaxingUnclear", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property donateLabelBCH() As String
            Get
                Return ResourceManager.GetString("donateLabelBCH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property donateLabelBTC() As String
            Get
                Return ResourceManager.GetString("donateLabelBTC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property donateLabelETH() As String
            Get
                Return ResourceManager.GetString("donateLabelETH", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property donateLabelIOT() As String
            Get
                Return ResourceManager.GetString("donateLabelIOT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property donateLabelLTC() As String
            Get
                Return ResourceManager.GetString("donateLabelLTC", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property editAccountAliasesMsgTitle() As String
            Get
                Return ResourceManager.GetString("editAccountAliasesMsgTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property editAccountAliasesRowErrorDuplicateEntry() As String
            Get
                Return ResourceManager.GetString("editAccountAliasesRowErrorDuplicateEntry", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property editAccountAliasesRowErrorTitle() As String
            Get
                Return ResourceManager.GetString("editAccountAliasesRowErrorTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property editAccountMsgDeleteFee() As String
            Get
                Return ResourceManager.GetString("editAccountMsgDeleteFee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property editAccountMsgMakeFee() As String
            Get
                Return ResourceManager.GetString("editAccountMsgMakeFee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property editAccountMsgTitle() As String
            Get
                Return ResourceManager.GetString("editAccountMsgTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property editMsgDelete() As String
            Get
                Return ResourceManager.GetString("editMsgDelete", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property editMsgDeleteError() As String
            Get
                Return ResourceManager.GetString("editMsgDeleteError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property editMsgDeleteTitle() As String
            Get
                Return ResourceManager.GetString("editMsgDeleteTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property editMsgNewError() As String
            Get
                Return ResourceManager.GetString("editMsgNewError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property editMsgSaved() As String
            Get
                Return ResourceManager.GetString("editMsgSaved", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property editMsgSaveError() As String
            Get
                Return ResourceManager.GetString("editMsgSaveError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property errorDefaultEndApplication() As String
            Get
                Return ResourceManager.GetString("errorDefaultEndApplication", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property errorDefaultMessage() As String
            Get
                Return ResourceManager.GetString("errorDefaultMessage", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property errorDefaultTitle() As String
            Get
                Return ResourceManager.GetString("errorDefaultTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property errorFileNotFound() As String
            Get
                Return ResourceManager.GetString("errorFileNotFound", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property errorFileReading() As String
            Get
                Return ResourceManager.GetString("errorFileReading", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property errorNoCsvImport() As String
            Get
                Return ResourceManager.GetString("errorNoCsvImport", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property exportReportFileName() As String
            Get
                Return ResourceManager.GetString("exportReportFileName", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property feePlural() As String
            Get
                Return ResourceManager.GetString("feePlural", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property feeSingular() As String
            Get
                Return ResourceManager.GetString("feeSingular", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gainingsNotEnoughCoinsError() As String
            Get
                Return ResourceManager.GetString("gainingsNotEnoughCoinsError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gainingsNotEnoughCoinsErrorTitle() As String
            Get
                Return ResourceManager.GetString("gainingsNotEnoughCoinsErrorTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property globalContinue() As String
            Get
                Return ResourceManager.GetString("globalContinue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property globalDays() As String
            Get
                Return ResourceManager.GetString("globalDays", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property globalHour() As String
            Get
                Return ResourceManager.GetString("globalHour", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property globalHours() As String
            Get
                Return ResourceManager.GetString("globalHours", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property globalMinute() As String
            Get
                Return ResourceManager.GetString("globalMinute", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property globalMinutes() As String
            Get
                Return ResourceManager.GetString("globalMinutes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property globalNoFilter() As String
            Get
                Return ResourceManager.GetString("globalNoFilter", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property globalNotAgainSuffix() As String
            Get
                Return ResourceManager.GetString("globalNotAgainSuffix", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property globalPleaseWait() As String
            Get
                Return ResourceManager.GetString("globalPleaseWait", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Ignore() As String
            Get
                Return ResourceManager.GetString("Ignore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importAllCurrencies() As String
            Get
                Return ResourceManager.GetString("importAllCurrencies", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importApiLabel() As String
            Get
                Return ResourceManager.GetString("importApiLabel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importCoreClientTxInfo() As String
            Get
                Return ResourceManager.GetString("importCoreClientTxInfo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importErrorAccountsAndPlatformsDiffer() As String
            Get
                Return ResourceManager.GetString("importErrorAccountsAndPlatformsDiffer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importErrorBitcoinDeApiHttpsCall() As String
            Get
                Return ResourceManager.GetString("importErrorBitcoinDeApiHttpsCall", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importErrorBitcoinDeApiServer() As String
            Get
                Return ResourceManager.GetString("importErrorBitcoinDeApiServer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoBinanceDepositFiat() As String
            Get
                Return ResourceManager.GetString("importInfoBinanceDepositFiat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoBinanceWithdrawFiat() As String
            Get
                Return ResourceManager.GetString("importInfoBinanceWithdrawFiat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoBitcoinDeAffiliateEarnings() As String
            Get
                Return ResourceManager.GetString("importInfoBitcoinDeAffiliateEarnings", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoBitcoinDeBuyFee() As String
            Get
                Return ResourceManager.GetString("importInfoBitcoinDeBuyFee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoBitcoinDeInitialization() As String
            Get
                Return ResourceManager.GetString("importInfoBitcoinDeInitialization", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoBitcoinDePayoutNetworkFee() As String
            Get
                Return ResourceManager.GetString("importInfoBitcoinDePayoutNetworkFee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoBitcoinDeRegistration() As String
            Get
                Return ResourceManager.GetString("importInfoBitcoinDeRegistration", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoBitcoinDeSellFee() As String
            Get
                Return ResourceManager.GetString("importInfoBitcoinDeSellFee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoGenericBuy() As String
            Get
                Return ResourceManager.GetString("importInfoGenericBuy", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoGenericFee() As String
            Get
                Return ResourceManager.GetString("importInfoGenericFee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoGenericInpayment() As String
            Get
                Return ResourceManager.GetString("importInfoGenericInpayment", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoGenericPayout() As String
            Get
                Return ResourceManager.GetString("importInfoGenericPayout", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoGenericSell() As String
            Get
                Return ResourceManager.GetString("importInfoGenericSell", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ImportInfoKrakenTradeFeeCredits() As String
            Get
                Return ResourceManager.GetString("ImportInfoKrakenTradeFeeCredits", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoPoloniexBuy() As String
            Get
                Return ResourceManager.GetString("importInfoPoloniexBuy", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoPoloniexDeposit() As String
            Get
                Return ResourceManager.GetString("importInfoPoloniexDeposit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoPoloniexOrderAppendix() As String
            Get
                Return ResourceManager.GetString("importInfoPoloniexOrderAppendix", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoPoloniexSell() As String
            Get
                Return ResourceManager.GetString("importInfoPoloniexSell", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoPoloniexSellCoins2Coins() As String
            Get
                Return ResourceManager.GetString("importInfoPoloniexSellCoins2Coins", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoPoloniexWithdrawal() As String
            Get
                Return ResourceManager.GetString("importInfoPoloniexWithdrawal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importInfoTradeFee() As String
            Get
                Return ResourceManager.GetString("importInfoTradeFee", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLabelAutomatic() As String
            Get
                Return ResourceManager.GetString("importLabelAutomatic", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLabelBinance() As String
            Get
                Return ResourceManager.GetString("importLabelBinance", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLabelBitcoinCash() As String
            Get
                Return ResourceManager.GetString("importLabelBitcoinCash", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLabelBitcoinCore() As String
            Get
                Return ResourceManager.GetString("importLabelBitcoinCore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLabelBitcoinDe() As String
            Get
                Return ResourceManager.GetString("importLabelBitcoinDe", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLabelBitfinex() As String
            Get
                Return ResourceManager.GetString("importLabelBitfinex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLabelBitstamp() As String
            Get
                Return ResourceManager.GetString("importLabelBitstamp", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLabelBtcE() As String
            Get
                Return ResourceManager.GetString("importLabelBtcE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLabelCoursesUsd() As String
            Get
                Return ResourceManager.GetString("importLabelCoursesUsd", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLabelGeneric() As String
            Get
                Return ResourceManager.GetString("importLabelGeneric", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLabelKraken() As String
            Get
                Return ResourceManager.GetString("importLabelKraken", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLabelLitecoinCore() As String
            Get
                Return ResourceManager.GetString("importLabelLitecoinCore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLabelMtGox() As String
            Get
                Return ResourceManager.GetString("importLabelMtGox", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLabelMultibit() As String
            Get
                Return ResourceManager.GetString("importLabelMultibit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLabelPoloniex() As String
            Get
                Return ResourceManager.GetString("importLabelPoloniex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLabelSeparator() As String
            Get
                Return ResourceManager.GetString("importLabelSeparator", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLabelVircurex() As String
            Get
                Return ResourceManager.GetString("importLabelVircurex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLabelZyado() As String
            Get
                Return ResourceManager.GetString("importLabelZyado", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importLogKrakenLedgerItem() As String
            Get
                Return ResourceManager.GetString("importLogKrakenLedgerItem", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgAmbiguosFileFormat() As String
            Get
                Return ResourceManager.GetString("importMsgAmbiguosFileFormat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgAmbiguosFileFormatTitle() As String
            Get
                Return ResourceManager.GetString("importMsgAmbiguosFileFormatTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgApiAnalyseHistoryEntry() As String
            Get
                Return ResourceManager.GetString("importMsgApiAnalyseHistoryEntry", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgApiAnalyseTrade() As String
            Get
                Return ResourceManager.GetString("importMsgApiAnalyseTrade", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgApiFatalError() As String
            Get
                Return ResourceManager.GetString("importMsgApiFatalError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgApiFatalErrorTitle() As String
            Get
                Return ResourceManager.GetString("importMsgApiFatalErrorTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgApiImportLabel() As String
            Get
                Return ResourceManager.GetString("importMsgApiImportLabel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgApiInvalidPassword() As String
            Get
                Return ResourceManager.GetString("importMsgApiInvalidPassword", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgApiNoConfigs() As String
            Get
                Return ResourceManager.GetString("importMsgApiNoConfigs", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgApiNoConfigsTitle() As String
            Get
                Return ResourceManager.GetString("importMsgApiNoConfigsTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgApiResume() As String
            Get
                Return ResourceManager.GetString("importMsgApiResume", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgApiResumeTitle() As String
            Get
                Return ResourceManager.GetString("importMsgApiResumeTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgApiServerError() As String
            Get
                Return ResourceManager.GetString("importMsgApiServerError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgApiServerErrorTitle() As String
            Get
                Return ResourceManager.GetString("importMsgApiServerErrorTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgApiStashed() As String
            Get
                Return ResourceManager.GetString("importMsgApiStashed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgApiSummary() As String
            Get
                Return ResourceManager.GetString("importMsgApiSummary", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgApiSummaryTitle() As String
            Get
                Return ResourceManager.GetString("importMsgApiSummaryTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgApiUserAbort() As String
            Get
                Return ResourceManager.GetString("importMsgApiUserAbort", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgAutodetectCSV() As String
            Get
                Return ResourceManager.GetString("importMsgAutodetectCSV", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgAutodetectCSVTitle() As String
            Get
                Return ResourceManager.GetString("importMsgAutodetectCSVTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgAutodetectOpenFilter() As String
            Get
                Return ResourceManager.GetString("importMsgAutodetectOpenFilter", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgAutodetectOpenTitle() As String
            Get
                Return ResourceManager.GetString("importMsgAutodetectOpenTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgBinanceFile() As String
            Get
                Return ResourceManager.GetString("importMsgBinanceFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgBinanceFileTitle() As String
            Get
                Return ResourceManager.GetString("importMsgBinanceFileTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgBitcoinDeApi() As String
            Get
                Return ResourceManager.GetString("importMsgBitcoinDeApi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgBitcoinDeApiNoNewData() As String
            Get
                Return ResourceManager.GetString("importMsgBitcoinDeApiNoNewData", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgBitcoinDeApiProgess() As String
            Get
                Return ResourceManager.GetString("importMsgBitcoinDeApiProgess", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgBitcoinDeApiTitle() As String
            Get
                Return ResourceManager.GetString("importMsgBitcoinDeApiTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgBitcoinDeCSV() As String
            Get
                Return ResourceManager.GetString("importMsgBitcoinDeCSV", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgBitcoinDeCSVTitle() As String
            Get
                Return ResourceManager.GetString("importMsgBitcoinDeCSVTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgBitfinexApiPageProgess() As String
            Get
                Return ResourceManager.GetString("importMsgBitfinexApiPageProgess", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgBitfinexApiProgess() As String
            Get
                Return ResourceManager.GetString("importMsgBitfinexApiProgess", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgBitfinexApiWarning() As String
            Get
                Return ResourceManager.GetString("importMsgBitfinexApiWarning", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgBitfinexApiWarningTitle() As String
            Get
                Return ResourceManager.GetString("importMsgBitfinexApiWarningTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgBitfinexCSV() As String
            Get
                Return ResourceManager.GetString("importMsgBitfinexCSV", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgBitfinexCSVTitle() As String
            Get
                Return ResourceManager.GetString("importMsgBitfinexCSVTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgCoinCoreAskUnconfirmed() As String
            Get
                Return ResourceManager.GetString("importMsgCoinCoreAskUnconfirmed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgCoinCoreAskUnconfirmedTitle() As String
            Get
                Return ResourceManager.GetString("importMsgCoinCoreAskUnconfirmedTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgCoinCoreConfirmedOnly() As String
            Get
                Return ResourceManager.GetString("importMsgCoinCoreConfirmedOnly", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgCoinCoreUnconfirmedAlso() As String
            Get
                Return ResourceManager.GetString("importMsgCoinCoreUnconfirmedAlso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgImportStarting() As String
            Get
                Return ResourceManager.GetString("importMsgImportStarting", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgInvalidApiDataAtRecord() As String
            Get
                Return ResourceManager.GetString("importMsgInvalidApiDataAtRecord", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgInvalidDataAborting() As String
            Get
                Return ResourceManager.GetString("importMsgInvalidDataAborting", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgInvalidDataInLine() As String
            Get
                Return ResourceManager.GetString("importMsgInvalidDataInLine", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgInvalidFileFormat() As String
            Get
                Return ResourceManager.GetString("importMsgInvalidFileFormat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgInvalidFileFormatTitle() As String
            Get
                Return ResourceManager.GetString("importMsgInvalidFileFormatTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgInvalidZipFile() As String
            Get
                Return ResourceManager.GetString("importMsgInvalidZipFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgInvalidZipFileTitle() As String
            Get
                Return ResourceManager.GetString("importMsgInvalidZipFileTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgKrakenApiErrorPrefix() As String
            Get
                Return ResourceManager.GetString("importMsgKrakenApiErrorPrefix", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgKrakenApiErrorSuffix() As String
            Get
                Return ResourceManager.GetString("importMsgKrakenApiErrorSuffix", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgKrakenApiProgess() As String
            Get
                Return ResourceManager.GetString("importMsgKrakenApiProgess", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgKrakenErrorNoNegativeValue() As String
            Get
                Return ResourceManager.GetString("importMsgKrakenErrorNoNegativeValue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgKrakenErrorNoSecondEntry() As String
            Get
                Return ResourceManager.GetString("importMsgKrakenErrorNoSecondEntry", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgKrakenFile() As String
            Get
                Return ResourceManager.GetString("importMsgKrakenFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgKrakenFileCaption() As String
            Get
                Return ResourceManager.GetString("importMsgKrakenFileCaption", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgKrakenFileCheckLines() As String
            Get
                Return ResourceManager.GetString("importMsgKrakenFileCheckLines", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgKrakenFileReadFile() As String
            Get
                Return ResourceManager.GetString("importMsgKrakenFileReadFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgKrakenTradesCSV() As String
            Get
                Return ResourceManager.GetString("importMsgKrakenTradesCSV", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgKrakenTradesCSVCaption() As String
            Get
                Return ResourceManager.GetString("importMsgKrakenTradesCSVCaption", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgKrakenWarningNoSecondEntry() As String
            Get
                Return ResourceManager.GetString("importMsgKrakenWarningNoSecondEntry", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgKrakenWarningNoSecondEntryTitle() As String
            Get
                Return ResourceManager.GetString("importMsgKrakenWarningNoSecondEntryTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgMixedFileFormats() As String
            Get
                Return ResourceManager.GetString("importMsgMixedFileFormats", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgMixedFileFormatsTitle() As String
            Get
                Return ResourceManager.GetString("importMsgMixedFileFormatsTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgPoloniexCSV() As String
            Get
                Return ResourceManager.GetString("importMsgPoloniexCSV", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgPoloniexCSVTitle() As String
            Get
                Return ResourceManager.GetString("importMsgPoloniexCSVTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgReadFileError() As String
            Get
                Return ResourceManager.GetString("importMsgReadFileError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgReadingFile() As String
            Get
                Return ResourceManager.GetString("importMsgReadingFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgStartFileimport() As String
            Get
                Return ResourceManager.GetString("importMsgStartFileimport", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgStartPlatformImport() As String
            Get
                Return ResourceManager.GetString("importMsgStartPlatformImport", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgStartPlatformImportTitle() As String
            Get
                Return ResourceManager.GetString("importMsgStartPlatformImportTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgSummary() As String
            Get
                Return ResourceManager.GetString("importMsgSummary", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgSummaryTitle() As String
            Get
                Return ResourceManager.GetString("importMsgSummaryTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgTransfers1stLine() As String
            Get
                Return ResourceManager.GetString("importMsgTransfers1stLine", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgTransfersInserted() As String
            Get
                Return ResourceManager.GetString("importMsgTransfersInserted", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgTransfersUpdated() As String
            Get
                Return ResourceManager.GetString("importMsgTransfersUpdated", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgUnknownFileFormat() As String
            Get
                Return ResourceManager.GetString("importMsgUnknownFileFormat", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgUnknownFileFormatTitle() As String
            Get
                Return ResourceManager.GetString("importMsgUnknownFileFormatTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgZipAndOtherFiles() As String
            Get
                Return ResourceManager.GetString("importMsgZipAndOtherFiles", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importMsgZipAndOtherFilesTitle() As String
            Get
                Return ResourceManager.GetString("importMsgZipAndOtherFilesTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importOpenFileError() As String
            Get
                Return ResourceManager.GetString("importOpenFileError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importOpenFileFilterBinance() As String
            Get
                Return ResourceManager.GetString("importOpenFileFilterBinance", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importOpenFileFilterCSV() As String
            Get
                Return ResourceManager.GetString("importOpenFileFilterCSV", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importOpenFileFilterExcel() As String
            Get
                Return ResourceManager.GetString("importOpenFileFilterExcel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importOpenFileFilterKraken() As String
            Get
                Return ResourceManager.GetString("importOpenFileFilterKraken", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importOpenFileFilterTitleBitfinex() As String
            Get
                Return ResourceManager.GetString("importOpenFileFilterTitleBitfinex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importOpenFileFilterTitleKraken() As String
            Get
                Return ResourceManager.GetString("importOpenFileFilterTitleKraken", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importOpenFileTitle() As String
            Get
                Return ResourceManager.GetString("importOpenFileTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importOpenFileTitleBinance() As String
            Get
                Return ResourceManager.GetString("importOpenFileTitleBinance", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importOpenFileTitleBitcoinCashNode() As String
            Get
                Return ResourceManager.GetString("importOpenFileTitleBitcoinCashNode", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importOpenFileTitleBitcoinCore() As String
            Get
                Return ResourceManager.GetString("importOpenFileTitleBitcoinCore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importOpenFileTitleBitcoinDe() As String
            Get
                Return ResourceManager.GetString("importOpenFileTitleBitcoinDe", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importOpenFileTitleCoinTracer() As String
            Get
                Return ResourceManager.GetString("importOpenFileTitleCoinTracer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importOpenFileTitleLitecoinCore() As String
            Get
                Return ResourceManager.GetString("importOpenFileTitleLitecoinCore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importOpenFileTitlePoloniex() As String
            Get
                Return ResourceManager.GetString("importOpenFileTitlePoloniex", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property importOpenMultipleFilesTitel() As String
            Get
                Return ResourceManager.GetString("importOpenMultipleFilesTitel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property initDbCheckAccountsError() As String
            Get
                Return ResourceManager.GetString("initDbCheckAccountsError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property initDbCheckPlatformsError() As String
            Get
                Return ResourceManager.GetString("initDbCheckPlatformsError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property initDbInitializeError() As String
            Get
                Return ResourceManager.GetString("initDbInitializeError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property initDbUpdateError() As String
            Get
                Return ResourceManager.GetString("initDbUpdateError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property initMsgSelectDbFolder() As String
            Get
                Return ResourceManager.GetString("initMsgSelectDbFolder", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property initMsgSelectDbFolderOptionGlobal() As String
            Get
                Return ResourceManager.GetString("initMsgSelectDbFolderOptionGlobal", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property initMsgSelectDbFolderOptionUser() As String
            Get
                Return ResourceManager.GetString("initMsgSelectDbFolderOptionUser", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property initMsgSelectDbFolderTitle() As String
            Get
                Return ResourceManager.GetString("initMsgSelectDbFolderTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property licenseFilename() As String
            Get
                Return ResourceManager.GetString("licenseFilename", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property licenseFormTitle() As String
            Get
                Return ResourceManager.GetString("licenseFormTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainCheckUpdates() As String
            Get
                Return ResourceManager.GetString("mainCheckUpdates", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainCheckUpdatesError() As String
            Get
                Return ResourceManager.GetString("mainCheckUpdatesError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainCheckUpdatesMessagesPending() As String
            Get
                Return ResourceManager.GetString("mainCheckUpdatesMessagesPending", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainCheckUpdatesStillLatest() As String
            Get
                Return ResourceManager.GetString("mainCheckUpdatesStillLatest", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainCheckUpdatesTitle() As String
            Get
                Return ResourceManager.GetString("mainCheckUpdatesTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainCoursesAddedMany() As String
            Get
                Return ResourceManager.GetString("mainCoursesAddedMany", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainCoursesAddedNothing() As String
            Get
                Return ResourceManager.GetString("mainCoursesAddedNothing", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainCoursesAddedOne() As String
            Get
                Return ResourceManager.GetString("mainCoursesAddedOne", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainDataAvailableTo() As String
            Get
                Return ResourceManager.GetString("mainDataAvailableTo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainDonateAdvice() As String
            Get
                Return ResourceManager.GetString("mainDonateAdvice", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainEditTradesAdvice() As String
            Get
                Return ResourceManager.GetString("mainEditTradesAdvice", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainEditTradesAdviceTitle() As String
            Get
                Return ResourceManager.GetString("mainEditTradesAdviceTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainGainingsLastCalculatedTo() As String
            Get
                Return ResourceManager.GetString("mainGainingsLastCalculatedTo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainHidePlatforms() As String
            Get
                Return ResourceManager.GetString("mainHidePlatforms", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgApiDataDeletion() As String
            Get
                Return ResourceManager.GetString("mainMsgApiDataDeletion", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgApiDataDeletionTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgApiDataDeletionTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgCalculationRollbackAll() As String
            Get
                Return ResourceManager.GetString("mainMsgCalculationRollbackAll", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgCalculationRollbackConfirmed() As String
            Get
                Return ResourceManager.GetString("mainMsgCalculationRollbackConfirmed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgCalculationRollbackSingle() As String
            Get
                Return ResourceManager.GetString("mainMsgCalculationRollbackSingle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgCalculationRollbackTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgCalculationRollbackTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgCalculationUnclearSpendings() As String
            Get
                Return ResourceManager.GetString("mainMsgCalculationUnclearSpendings", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgCalculationUnclearSpendingsTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgCalculationUnclearSpendingsTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgDeleteDB1() As String
            Get
                Return ResourceManager.GetString("mainMsgDeleteDB1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgDeleteDB2() As String
            Get
                Return ResourceManager.GetString("mainMsgDeleteDB2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgDeleteDB3() As String
            Get
                Return ResourceManager.GetString("mainMsgDeleteDB3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgDeleteDBTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgDeleteDBTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgDisclaimerTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgDisclaimerTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgGetCourses1() As String
            Get
                Return ResourceManager.GetString("mainMsgGetCourses1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgGetCourses2() As String
            Get
                Return ResourceManager.GetString("mainMsgGetCourses2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgGetCourses3() As String
            Get
                Return ResourceManager.GetString("mainMsgGetCourses3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgGetCoursesBt1() As String
            Get
                Return ResourceManager.GetString("mainMsgGetCoursesBt1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgGetCoursesTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgGetCoursesTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgGetCoursesUSD() As String
            Get
                Return ResourceManager.GetString("mainMsgGetCoursesUSD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgGetCoursesUSDTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgGetCoursesUSDTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgGettingCoursesUSD() As String
            Get
                Return ResourceManager.GetString("mainMsgGettingCoursesUSD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgGotCourses() As String
            Get
                Return ResourceManager.GetString("mainMsgGotCourses", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgGotCoursesTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgGotCoursesTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgLoadDBError() As String
            Get
                Return ResourceManager.GetString("mainMsgLoadDBError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgLoadDBFilter() As String
            Get
                Return ResourceManager.GetString("mainMsgLoadDBFilter", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgLoadDBSuccess() As String
            Get
                Return ResourceManager.GetString("mainMsgLoadDBSuccess", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgLoadDBSuccessTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgLoadDBSuccessTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgLoadDBTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgLoadDBTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgLoadDBWarning() As String
            Get
                Return ResourceManager.GetString("mainMsgLoadDBWarning", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgLoadDBWarningTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgLoadDBWarningTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgNewDB1() As String
            Get
                Return ResourceManager.GetString("mainMsgNewDB1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgNewDB2() As String
            Get
                Return ResourceManager.GetString("mainMsgNewDB2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgNewDBError() As String
            Get
                Return ResourceManager.GetString("mainMsgNewDBError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgNewDBSuccess() As String
            Get
                Return ResourceManager.GetString("mainMsgNewDBSuccess", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgNewDBSuccessTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgNewDBSuccessTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgNewDBTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgNewDBTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgNewTransfers() As String
            Get
                Return ResourceManager.GetString("mainMsgNewTransfers", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgNewTransfersTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgNewTransfersTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgOptimizeDB1() As String
            Get
                Return ResourceManager.GetString("mainMsgOptimizeDB1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgOptimizeDB2() As String
            Get
                Return ResourceManager.GetString("mainMsgOptimizeDB2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgOptimizeDBTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgOptimizeDBTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgReportReloadNoCalc() As String
            Get
                Return ResourceManager.GetString("mainMsgReportReloadNoCalc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgReportReloadNoCalcTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgReportReloadNoCalcTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgReportToClipboard() As String
            Get
                Return ResourceManager.GetString("mainMsgReportToClipboard", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgReportToClipboardTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgReportToClipboardTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgSaveDB2() As String
            Get
                Return ResourceManager.GetString("mainMsgSaveDB2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgSaveDB2Title() As String
            Get
                Return ResourceManager.GetString("mainMsgSaveDB2Title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgSaveDBError() As String
            Get
                Return ResourceManager.GetString("mainMsgSaveDBError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgSaveDBFilter() As String
            Get
                Return ResourceManager.GetString("mainMsgSaveDBFilter", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgSaveDBTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgSaveDBTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgSaveTableError() As String
            Get
                Return ResourceManager.GetString("mainMsgSaveTableError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgSaveTableFilter() As String
            Get
                Return ResourceManager.GetString("mainMsgSaveTableFilter", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgSaveTableSuccess() As String
            Get
                Return ResourceManager.GetString("mainMsgSaveTableSuccess", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgSaveTableSuccessTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgSaveTableSuccessTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgSaveTableTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgSaveTableTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgScenarioDelete() As String
            Get
                Return ResourceManager.GetString("mainMsgScenarioDelete", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgScenarioDeleted() As String
            Get
                Return ResourceManager.GetString("mainMsgScenarioDeleted", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgScenarioDeleteTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgScenarioDeleteTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgScenarioOverwrite() As String
            Get
                Return ResourceManager.GetString("mainMsgScenarioOverwrite", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgScenarioSaved() As String
            Get
                Return ResourceManager.GetString("mainMsgScenarioSaved", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgScenarioSaveTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgScenarioSaveTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgScenarioUnsavedChanges() As String
            Get
                Return ResourceManager.GetString("mainMsgScenarioUnsavedChanges", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgSelectImportMethod() As String
            Get
                Return ResourceManager.GetString("mainMsgSelectImportMethod", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgSelectImportMethodTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgSelectImportMethodTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgWarnUnclearTransfers() As String
            Get
                Return ResourceManager.GetString("mainMsgWarnUnclearTransfers", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainMsgWarnUnclearTransfersTitle() As String
            Get
                Return ResourceManager.GetString("mainMsgWarnUnclearTransfersTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainNoDataAvailable() As String
            Get
                Return ResourceManager.GetString("mainNoDataAvailable", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainShowPlatforms() As String
            Get
                Return ResourceManager.GetString("mainShowPlatforms", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mainUpdateCoursesLabel() As String
            Get
                Return ResourceManager.GetString("mainUpdateCoursesLabel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnuItmClearFilters() As String
            Get
                Return ResourceManager.GetString("mnuItmClearFilters", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnuItmClearRecentDbFiles() As String
            Get
                Return ResourceManager.GetString("mnuItmClearRecentDbFiles", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnuItmCopyCell() As String
            Get
                Return ResourceManager.GetString("mnuItmCopyCell", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnuItmCopyRow() As String
            Get
                Return ResourceManager.GetString("mnuItmCopyRow", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnuItmCopyTable() As String
            Get
                Return ResourceManager.GetString("mnuItmCopyTable", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mnuItmExportTable() As String
            Get
                Return ResourceManager.GetString("mnuItmExportTable", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property moveTradesMsgAbort() As String
            Get
                Return ResourceManager.GetString("moveTradesMsgAbort", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property moveTradesMsgNoNeed() As String
            Get
                Return ResourceManager.GetString("moveTradesMsgNoNeed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property moveTradesMsgSuccess() As String
            Get
                Return ResourceManager.GetString("moveTradesMsgSuccess", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property moveTradesMsgTitle() As String
            Get
                Return ResourceManager.GetString("moveTradesMsgTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property moveTradesQuestion() As String
            Get
                Return ResourceManager.GetString("moveTradesQuestion", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property msgCopyingTable() As String
            Get
                Return ResourceManager.GetString("msgCopyingTable", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property No() As String
            Get
                Return ResourceManager.GetString("No", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OK() As String
            Get
                Return ResourceManager.GetString("OK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property passwordMsgTooShort() As String
            Get
                Return ResourceManager.GetString("passwordMsgTooShort", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property passwordMsgTooShortTitle() As String
            Get
                Return ResourceManager.GetString("passwordMsgTooShortTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property platformSelectImport() As String
            Get
                Return ResourceManager.GetString("platformSelectImport", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property platformSelectMoveTrades() As String
            Get
                Return ResourceManager.GetString("platformSelectMoveTrades", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Retry() As String
            Get
                Return ResourceManager.GetString("Retry", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ScenarioDefault() As String
            Get
                Return ResourceManager.GetString("ScenarioDefault", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settingsMsgTransferdetection() As String
            Get
                Return ResourceManager.GetString("settingsMsgTransferdetection", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settingsMsgTransferdetectionNoTransfers() As String
            Get
                Return ResourceManager.GetString("settingsMsgTransferdetectionNoTransfers", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property settingsMsgTransferdetectionTitle() As String
            Get
                Return ResourceManager.GetString("settingsMsgTransferdetectionTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property timespanFrom() As String
            Get
                Return ResourceManager.GetString("timespanFrom", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property timespanFromTo() As String
            Get
                Return ResourceManager.GetString("timespanFromTo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property timespanTo() As String
            Get
                Return ResourceManager.GetString("timespanTo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property totalInHyphens() As String
            Get
                Return ResourceManager.GetString("totalInHyphens", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tradesEditTitle() As String
            Get
                Return ResourceManager.GetString("tradesEditTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property transfersSourcePlatformsUpdated() As String
            Get
                Return ResourceManager.GetString("transfersSourcePlatformsUpdated", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property transfersTargetPlatformsUpdated() As String
            Get
                Return ResourceManager.GetString("transfersTargetPlatformsUpdated", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property transfersTransfersBeingUpdated() As String
            Get
                Return ResourceManager.GetString("transfersTransfersBeingUpdated", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property transfersUpdatedCaption() As String
            Get
                Return ResourceManager.GetString("transfersUpdatedCaption", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property transfersUpdateSourcePlatforms() As String
            Get
                Return ResourceManager.GetString("transfersUpdateSourcePlatforms", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property transfersUpdateSourcePlatformsCaption() As String
            Get
                Return ResourceManager.GetString("transfersUpdateSourcePlatformsCaption", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property transfersUpdateTargetPlatforms() As String
            Get
                Return ResourceManager.GetString("transfersUpdateTargetPlatforms", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property transfersUpdateTargetPlatformsCaption() As String
            Get
                Return ResourceManager.GetString("transfersUpdateTargetPlatformsCaption", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property unknownInHyphens() As String
            Get
                Return ResourceManager.GetString("unknownInHyphens", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property waitFormCancelledCaption() As String
            Get
                Return ResourceManager.GetString("waitFormCancelledCaption", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Weeks() As String
            Get
                Return ResourceManager.GetString("Weeks", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property xlsErrorInvalidFilename() As String
            Get
                Return ResourceManager.GetString("xlsErrorInvalidFilename", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Years() As String
            Get
                Return ResourceManager.GetString("Years", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Yes() As String
            Get
                Return ResourceManager.GetString("Yes", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
