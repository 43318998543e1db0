' Serves named strings from the CoinTracer.Strings resource set through shared read-only
' properties. It follows the same lookup path as the SQLs class but has its own manager and its
' own culture field. A getter reads ResourceManager, which creates the manager on first access and
' reuses it afterwards, then calls GetString with the getter's key and the shared culture. Setting
' Culture here leaves lookups in SQLs untouched, and the reverse, so each class must be given a
' culture separately for both to use the same one.
Namespace My.Resources

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger treat these members as non-user code. With Just My
    ''' Code on, stepping into a getter does not stop inside it and continues at the caller.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Class Strings

        ''' <summary>
        ''' This is separate from the field of the same name in SQLs; this class builds and keeps
        ''' its own manager, tied to the CoinTracer.Strings resource set.
        ''' </summary>
        Private Shared resourceMan As Global.System.Resources.ResourceManager

        ''' <summary>
        ''' Stays Nothing until Culture is set. As a shared field it applies to every thread, and it
        ''' is independent of the culture field in SQLs, so the two classes can resolve different
        ''' languages at the same time.
        ''' </summary>
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        ''' <summary>
        ''' No instance state exists, so callers reach every string through the class name and never
        ''' need an object.
        ''' </summary>
        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Gibt die zwischengespeicherte ResourceManager-Instanz zurück, die von dieser Klasse verwendet wird.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                ' No resource lookup happens until a getter first needs the manager. After that
                ' this test is false and the stored instance is returned directly.
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    ' The manager is bound to the assembly containing Strings and to the base name
                    ' CoinTracer.Strings. Satellite assemblies for other cultures are searched
                    ' relative to that assembly, and a base name with no matching neutral
                    ' resources is only reported when GetString runs.
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("CoinTracer.Strings", GetType(Strings).Assembly)
                    resourceMan = temp
                End If
                ' Callers can use the returned manager to fetch a key that has no property here,
                ' passing a culture of their own choosing instead of the shared one.
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Überschreibt die CurrentUICulture-Eigenschaft des aktuellen Threads für alle
        '''  Ressourcenzuordnungen, die diese stark typisierte Ressourcenklasse verwenden.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                ' Returns the stored override, not the culture that lookups actually resolve to.
                ' When it is Nothing, the effective culture is whatever CurrentUICulture the
                ' reading thread has at that moment.
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                ' Any CultureInfo is taken without checks. InvariantCulture is a valid choice and
                ' sends lookups straight to the neutral resources; a specific culture such as
                ' fr-CA still falls back through fr to neutral for keys it lacks.
                resourceCulture = value
            End Set
        End Property

        ''' <summary>
        ''' Each getter from here to the end reads its key freshly. It returns Nothing, not an empty
        ''' string, when the key exists in neither the chosen culture nor its fallbacks.
        ''' </summary>
        Friend Shared ReadOnly Property Cancel() As String
            Get
                ' Fallback works per key. Take UI culture fr-FR and a French set that lacks Cancel
                ' but has other keys: this read still gets the neutral text, while neighbouring
                ' keys come back in French.
                Return ResourceManager.GetString("Cancel", resourceCulture)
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

        ''' <summary>
        ''' mainCoursesAddedMany, mainCoursesAddedNothing and mainCoursesAddedOne are three
        ''' unrelated entries to this class. It does no counting or text formatting, so any
        ''' substitution into the returned text happens in the code that reads it.
        ''' </summary>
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

        ''' <summary>
        ''' The numbered keys mainMsgDeleteDB1 to mainMsgDeleteDB4 are looked up one by one. Nothing
        ''' here joins them, so the order and spacing of any combined text rests with their callers.
        ''' </summary>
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

        Friend Shared ReadOnly Property mainMsgDeleteDB4() As String
            Get
                Return ResourceManager.GetString("mainMsgDeleteDB4", resourceCulture)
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

        ''' <summary>
        ''' mainMsgGetCourses1 to mainMsgGetCourses3 follow the same rule: they are separate
        ''' entries, each resolved and falling back on its own.
        ''' </summary>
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

        ''' <summary>
        ''' Whatever this entry holds is returned verbatim. No escaping or parsing is applied here,
        ''' so its exact text must already suit the place where it is used.
        ''' </summary>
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

        ''' <summary>
        ''' This key and property end in a lowercase "title", unlike the other Title keys. With the
        ''' default case-sensitive lookup, the literal has to keep that exact spelling to find its
        ''' entry.
        ''' </summary>
        Friend Shared ReadOnly Property mainMsgWarnUnclearTransferstitle() As String
            Get
                Return ResourceManager.GetString("mainMsgWarnUnclearTransferstitle", resourceCulture)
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

        ''' <summary>
        ''' This is the last getter. Because nothing is cached, two reads separated by a change to
        ''' Culture can return different texts for this same key.
        ''' </summary>
        Friend Shared ReadOnly Property ScenarioDefault() As String
            Get
                Return ResourceManager.GetString("ScenarioDefault", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
