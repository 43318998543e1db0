' Serves named strings from the CoinTracer.SQLs resource set through shared read-only properties,
' one property per key. Each string getter goes through the shared ResourceManager property, which
' builds a manager on first use and keeps it. It then asks that manager for the key written in the
' getter, together with the culture held in the shared resourceCulture field. No call has to come
' first: the manager appears on demand, and setting Culture is optional and affects only later
' reads. All state lives in those two shared fields, so it is common to every caller and every
' thread.
Namespace My.Resources

    '''<summary>
    '''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Class SQLs

        ''' <summary>
        ''' Holds the one manager after the first read of ResourceManager. It starts as Nothing, and
        ''' only that getter reads or writes it, since every string getter below goes through the
        ''' property rather than the field.
        ''' </summary>
        Private Shared resourceMan As Global.System.Resources.ResourceManager

        ''' <summary>
        ''' Starts as Nothing and is read by every string getter. Because it is a shared field
        ''' rather than thread-bound state, a value set from one thread also changes what other
        ''' threads get on their next read.
        ''' </summary>
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        ''' <summary>
        ''' The class has no instance fields or instance members, so a created instance offers
        ''' nothing beyond the shared properties reached through the type name.
        ''' </summary>
        Friend Sub New()
            ' MyBase.New only runs Object's constructor; nothing else is set up, because all state
            ' lives in the shared fields.
            MyBase.New()
        End Sub

        '''<summary>
        '''  Gibt die zwischengespeicherte ResourceManager-Instanz zurück, die von dieser Klasse verwendet wird.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                ' The first read builds the manager; later reads skip this branch and reuse the
                ' cached object, so locating the resource set is not repeated on each string read.
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    ' The base name CoinTracer.SQLs has to match the embedded resource name in the
                    ' assembly that declares SQLs. The constructor does not check it; a wrong name
                    ' surfaces later, when a getter's GetString call finds no neutral resources
                    ' and throws MissingManifestResourceException.
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("CoinTracer.SQLs", GetType(SQLs).Assembly)
                    ' Nothing here locks, so two threads on the very first read may each build a
                    ' manager; whichever assignment lands last is kept, and both instances read
                    ' the same resources.
                    resourceMan = temp
                End If
                ' The returned manager resolves a culture by walking up its parents to the neutral
                ' resources. For example, with culture de-AT it tries de-AT, then de, then the
                ' neutral set embedded in the main assembly.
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
                ' Reports only the value stored by the setter. A result of Nothing says that
                ' lookups defer to the thread; it does not say which culture the thread currently
                ' has.
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                ' Every getter below passes this value on the next read. Setting Nothing hands the
                ' choice back to the thread's CurrentUICulture.
                resourceCulture = value
            End Set
        End Property

        ''' <summary>
        ''' No string is stored in this class: each read is a new GetString call. The manager keeps
        ''' loaded resource sets itself, so repeated reads are lookups in memory rather than fresh
        ''' loads from the assembly.
        ''' </summary>
        Friend Shared ReadOnly Property db_v39_01() As String
            Get
                ' GetString matches the key case-sensitively by default, so this literal must
                ' equal the resource entry's name exactly. If neither the requested culture nor
                ' any fallback has the entry, GetString returns Nothing rather than throwing, and
                ' callers get Nothing.
                Return ResourceManager.GetString("db_v39_01", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v39_02() As String
            Get
                Return ResourceManager.GetString("db_v39_02", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v39_03() As String
            Get
                Return ResourceManager.GetString("db_v39_03", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v39_04() As String
            Get
                Return ResourceManager.GetString("db_v39_04", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v39_05() As String
            Get
                Return ResourceManager.GetString("db_v39_05", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v39_06() As String
            Get
                Return ResourceManager.GetString("db_v39_06", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v39_07() As String
            Get
                Return ResourceManager.GetString("db_v39_07", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v39_08() As String
            Get
                Return ResourceManager.GetString("db_v39_08", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v39_09() As String
            Get
                Return ResourceManager.GetString("db_v39_09", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v39_10() As String
            Get
                Return ResourceManager.GetString("db_v39_10", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The keys skip from db_v39_10 to db_v39_17 and later from db_v39_20 to db_v39_25. A key
        ''' with no getter here can still be read by passing its name to ResourceManager.GetString.
        ''' </summary>
        Friend Shared ReadOnly Property db_v39_17() As String
            Get
                Return ResourceManager.GetString("db_v39_17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v39_18() As String
            Get
                Return ResourceManager.GetString("db_v39_18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v39_19() As String
            Get
                Return ResourceManager.GetString("db_v39_19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v39_20() As String
            Get
                Return ResourceManager.GetString("db_v39_20", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The key comes from the string literal, not from the property name. Renaming the property
        ''' keeps the lookup working, while changing only the literal makes the getter return
        ''' Nothing until the resource entry is renamed to match.
        ''' </summary>
        Friend Shared ReadOnly Property db_v39_25() As String
            Get
                Return ResourceManager.GetString("db_v39_25", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v39_26() As String
            Get
                Return ResourceManager.GetString("db_v39_26", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v39_27() As String
            Get
                Return ResourceManager.GetString("db_v39_27", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' From db_v40_01 to db_v40_26 every number has a getter, each reading the key of the same
        ''' name.
        ''' </summary>
        Friend Shared ReadOnly Property db_v40_01() As String
            Get
                Return ResourceManager.GetString("db_v40_01", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_02() As String
            Get
                Return ResourceManager.GetString("db_v40_02", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_03() As String
            Get
                Return ResourceManager.GetString("db_v40_03", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_04() As String
            Get
                Return ResourceManager.GetString("db_v40_04", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_05() As String
            Get
                Return ResourceManager.GetString("db_v40_05", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_06() As String
            Get
                Return ResourceManager.GetString("db_v40_06", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_07() As String
            Get
                Return ResourceManager.GetString("db_v40_07", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_08() As String
            Get
                Return ResourceManager.GetString("db_v40_08", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_09() As String
            Get
                Return ResourceManager.GetString("db_v40_09", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_10() As String
            Get
                Return ResourceManager.GetString("db_v40_10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_11() As String
            Get
                Return ResourceManager.GetString("db_v40_11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_12() As String
            Get
                Return ResourceManager.GetString("db_v40_12", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_13() As String
            Get
                Return ResourceManager.GetString("db_v40_13", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_14() As String
            Get
                Return ResourceManager.GetString("db_v40_14", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_15() As String
            Get
                Return ResourceManager.GetString("db_v40_15", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_16() As String
            Get
                Return ResourceManager.GetString("db_v40_16", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_17() As String
            Get
                Return ResourceManager.GetString("db_v40_17", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_18() As String
            Get
                Return ResourceManager.GetString("db_v40_18", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_19() As String
            Get
                Return ResourceManager.GetString("db_v40_19", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_20() As String
            Get
                Return ResourceManager.GetString("db_v40_20", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_21() As String
            Get
                Return ResourceManager.GetString("db_v40_21", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_22() As String
            Get
                Return ResourceManager.GetString("db_v40_22", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_23() As String
            Get
                Return ResourceManager.GetString("db_v40_23", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_24() As String
            Get
                Return ResourceManager.GetString("db_v40_24", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_25() As String
            Get
                Return ResourceManager.GetString("db_v40_25", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v40_26() As String
            Get
                Return ResourceManager.GetString("db_v40_26", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Only db_v41_01 and db_v41_03 are exposed; db_v41_02 has no property.
        ''' </summary>
        Friend Shared ReadOnly Property db_v41_01() As String
            Get
                Return ResourceManager.GetString("db_v41_01", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v41_03() As String
            Get
                Return ResourceManager.GetString("db_v41_03", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' db_v42_01 to db_v42_10 follow, again with one getter per key and no gaps.
        ''' </summary>
        Friend Shared ReadOnly Property db_v42_01() As String
            Get
                Return ResourceManager.GetString("db_v42_01", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v42_02() As String
            Get
                Return ResourceManager.GetString("db_v42_02", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v42_03() As String
            Get
                Return ResourceManager.GetString("db_v42_03", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v42_04() As String
            Get
                Return ResourceManager.GetString("db_v42_04", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v42_05() As String
            Get
                Return ResourceManager.GetString("db_v42_05", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v42_06() As String
            Get
                Return ResourceManager.GetString("db_v42_06", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v42_07() As String
            Get
                Return ResourceManager.GetString("db_v42_07", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v42_08() As String
            Get
                Return ResourceManager.GetString("db_v42_08", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v42_09() As String
            Get
                Return ResourceManager.GetString("db_v42_09", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v42_10() As String
            Get
                Return ResourceManager.GetString("db_v42_10", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The db_v43 run has six getters, db_v43_01 to db_v43_06, with no gaps.
        ''' </summary>
        Friend Shared ReadOnly Property db_v43_01() As String
            Get
                Return ResourceManager.GetString("db_v43_01", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v43_02() As String
            Get
                Return ResourceManager.GetString("db_v43_02", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v43_03() As String
            Get
                Return ResourceManager.GetString("db_v43_03", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v43_04() As String
            Get
                Return ResourceManager.GetString("db_v43_04", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v43_05() As String
            Get
                Return ResourceManager.GetString("db_v43_05", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v43_06() As String
            Get
                Return ResourceManager.GetString("db_v43_06", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' The getters for db_v44_01 to db_v44_03, db_v45_01, and db_v46_01 to db_v46_02 close the
        ''' class, each built the same way.
        ''' </summary>
        Friend Shared ReadOnly Property db_v44_01() As String
            Get
                Return ResourceManager.GetString("db_v44_01", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v44_02() As String
            Get
                Return ResourceManager.GetString("db_v44_02", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v44_03() As String
            Get
                Return ResourceManager.GetString("db_v44_03", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v45_01() As String
            Get
                Return ResourceManager.GetString("db_v45_01", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property db_v46_01() As String
            Get
                Return ResourceManager.GetString("db_v46_01", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' This is the last getter. An entry added to the resource file gets no property until one
        ''' is written in this same shape, with the literal matching the entry's name and the shared
        ''' culture passed through.
        ''' </summary>
        Friend Shared ReadOnly Property db_v46_02() As String
            Get
                Return ResourceManager.GetString("db_v46_02", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
