Namespace TweakMB
    Partial Public Class Tweak

#Region "Structures - just as handles"

        Partial Public Structure _ImprovementEffects
            ''' <summary>
            ''' Field position of the watchtower extra looting time for each game or mod version.
            ''' frmMain.modType is read on every call, so the result follows the version selected at
            ''' the time of the read.
            ''' </summary>
            Public ReadOnly Property WatchTowerAdditionalLootingTimeField As Integer
                Get
                    ' The keys must match the modType text exactly, including the double space
                    ' after the colon and the "(default)" suffix. An unlisted or mistyped version
                    ' leaves the Select without a Return, so the property gives Integer's default,
                    ' 0, instead of raising an error.
                    Select Case frmMain.modType
                        ' Each Case line maps one version string to one index, with the colon
                        ' putting the Case and its Return on one logical line. Adding a version
                        ' means adding such a line to every ...Field property, because each Select
                        ' is matched on its own.
                        Case "WARBAND:  Native 1.143  (default)" : Return 238
                        Case "WARBAND:  Native 1.134" : Return 170
                        ' 1257 AD, Custom Commander, Diplomacy and both Floris entries share 170
                        ' with Native 1.134, not 238 with Native 1.143.
                        Case "WARBAND:  1257 AD 0.95pre10" : Return 170
                        Case "WARBAND:  Brytenwalda 1.332" : Return 170
                        ' Brytenwalda is split between releases: 1.332 returns 170, while 1.335
                        ' and 1.36 return 238. So the Brytenwalda entries can't be merged into one
                        ' Case.
                        Case "WARBAND:  Brytenwalda 1.335" : Return 238
                        Case "WARBAND:  Brytenwalda 1.36" : Return 238
                        Case "WARBAND:  Custom Commander 1.326" : Return 170
                        Case "WARBAND:  Diplomacy 3.3.2" : Return 170
                        Case "WARBAND:  Floris Mod Pack 2.30" : Return 170
                        Case "WARBAND:  Floris Mod Pack 2.40" : Return 170
                        ' All four Prophesy of Pendor entries return 154, a value no other version
                        ' uses in this property.
                        Case "WARBAND:  Prophesy of Pendor 3.204" : Return 154
                        Case "WARBAND:  Prophesy of Pendor 3.205" : Return 154
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 154
                        Case "WARBAND:  Prophesy of Pendor 3.41" : Return 154

                        ' WF&S 1.143 uses 166, while WF&S 1.138 - 1.139 uses the older Warband
                        ' position 170. Versions of the same game do not always share positions.
                        Case "WF&S:  Native 1.143  (default)" : Return 166
                        ' String matching in Select Case follows the Option Compare setting in
                        ' effect, which is Binary by default. Letter case has to match as well as
                        ' spacing.
                        Case "WF&S:  Native 1.138 - 1.139" : Return 170

                        ' The single M&B entry gives 133, the lowest looting index in the table,
                        ' and its divider below is 137.
                        Case "M&B:  Native 1.011  (default)" : Return 133
                    End Select
                End Get
            End Property
            ''' <summary>
            ''' For every listed version this is four past the looting time field: 238/242, 170/174,
            ''' 154/158, 166/170, 133/137. When adding a version, keep the two tables in step.
            ''' </summary>
            Public ReadOnly Property WatchTowerAdditionalLootingTimeDividerField As Integer
                Get
                    ' This uses the same keys in the same order as the looting time property, and
                    ' each Return is that value plus 4. For example, Brytenwalda 1.335 gives 238 +
                    ' 4 = 242. The structure holds no state for these getters, so a copy of it
                    ' still follows whatever modType is current.
                    Select Case frmMain.modType
                        Case "WARBAND:  Native 1.143  (default)" : Return 242
                        Case "WARBAND:  Native 1.134" : Return 174
                        Case "WARBAND:  1257 AD 0.95pre10" : Return 174
                        Case "WARBAND:  Brytenwalda 1.332" : Return 174
                        Case "WARBAND:  Brytenwalda 1.335" : Return 242
                        Case "WARBAND:  Brytenwalda 1.36" : Return 242
                        Case "WARBAND:  Custom Commander 1.326" : Return 174
                        Case "WARBAND:  Diplomacy 3.3.2" : Return 174
                        Case "WARBAND:  Floris Mod Pack 2.30" : Return 174
                        Case "WARBAND:  Floris Mod Pack 2.40" : Return 174
                        Case "WARBAND:  Prophesy of Pendor 3.204" : Return 158
                        Case "WARBAND:  Prophesy of Pendor 3.205" : Return 158
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 158
                        Case "WARBAND:  Prophesy of Pendor 3.41" : Return 158

                        ' WF&S 1.143 gives 170 here, the same number Native 1.134 uses for its
                        ' looting time. One number can therefore name different fields depending
                        ' on the version.
                        Case "WF&S:  Native 1.143  (default)" : Return 170
                        Case "WF&S:  Native 1.138 - 1.139" : Return 174

                        ' An unlisted version returns 0 here as well, so the plus-four pairing
                        ' doesn't hold for it: both properties give 0.
                        Case "M&B:  Native 1.011  (default)" : Return 137
                    End Select
                End Get
            End Property
            ''' <summary>
            ''' Spotting distance does not follow the looting positions. Native 1.143 and 1.134 both
            ''' use 62 here, although their looting fields differ (238 and 170).
            ''' </summary>
            Public ReadOnly Property WatchTowerSpottingDistanceField As Integer
                Get
                    ' Across all listed versions this property uses only four values: 62, 75, 79
                    ' and 38.
                    Select Case frmMain.modType
                        Case "WARBAND:  Native 1.143  (default)" : Return 62
                        Case "WARBAND:  Native 1.134" : Return 62
                        ' 1257 AD is the only entry that returns 79.
                        Case "WARBAND:  1257 AD 0.95pre10" : Return 79
                        Case "WARBAND:  Brytenwalda 1.332" : Return 75
                        Case "WARBAND:  Brytenwalda 1.335" : Return 75
                        Case "WARBAND:  Brytenwalda 1.36" : Return 75
                        Case "WARBAND:  Custom Commander 1.326" : Return 62
                        ' Diplomacy 3.3.2 returns 75 here, although its looting values (170/174)
                        ' match Native 1.134, which returns 62.
                        Case "WARBAND:  Diplomacy 3.3.2" : Return 75
                        Case "WARBAND:  Floris Mod Pack 2.30" : Return 62
                        Case "WARBAND:  Floris Mod Pack 2.40" : Return 62
                        Case "WARBAND:  Prophesy of Pendor 3.204" : Return 75
                        Case "WARBAND:  Prophesy of Pendor 3.205" : Return 75
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 75
                        Case "WARBAND:  Prophesy of Pendor 3.41" : Return 75

                        ' WF&S 1.143 and M&B 1.011 share 38, while WF&S 1.138 - 1.139 takes the
                        ' Warband value 62.
                        Case "WF&S:  Native 1.143  (default)" : Return 38
                        Case "WF&S:  Native 1.138 - 1.139" : Return 62

                        Case "M&B:  Native 1.011  (default)" : Return 38
                    End Select
                End Get
            End Property
        End Structure

        ''' <summary>
        ''' Each String member is paired by name with a ...Field property, which gives that value's
        ''' field position for the selected version.
        ''' </summary>
        Public Structure _RecruitPrisoners
            ''' <summary>
            ''' Stored as a String, while its index, ModifierField, is an Integer worked out from
            ''' the version on each read. Like the other String members, it is Nothing in a default
            ''' or New instance until set.
            ''' </summary>
            Public Modifier As String
            ''' <summary>
            ''' Only the Prophesy of Pendor entries differ here, at 114 instead of 54.
            ''' </summary>
            Public ReadOnly Property ModifierField As Integer
                Get
                    ' Apart from Prophesy of Pendor, every listed version returns 54, including
                    ' the WF&S and M&B entries.
                    Select Case frmMain.modType
                        Case "WARBAND:  Native 1.143  (default)" : Return 54
                        Case "WARBAND:  Native 1.134" : Return 54
                        Case "WARBAND:  1257 AD 0.95pre10" : Return 54
                        Case "WARBAND:  Brytenwalda 1.332" : Return 54
                        Case "WARBAND:  Brytenwalda 1.335" : Return 54
                        Case "WARBAND:  Brytenwalda 1.36" : Return 54
                        Case "WARBAND:  Custom Commander 1.326" : Return 54
                        Case "WARBAND:  Diplomacy 3.3.2" : Return 54
                        Case "WARBAND:  Floris Mod Pack 2.30" : Return 54
                        Case "WARBAND:  Floris Mod Pack 2.40" : Return 54
                        ' Prophesy of Pendor is the only mod whose modifier index moves, and all
                        ' four of its releases move together to 114.
                        Case "WARBAND:  Prophesy of Pendor 3.204" : Return 114
                        Case "WARBAND:  Prophesy of Pendor 3.205" : Return 114
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 114
                        Case "WARBAND:  Prophesy of Pendor 3.41" : Return 114

                        Case "WF&S:  Native 1.143  (default)" : Return 54
                        Case "WF&S:  Native 1.138 - 1.139" : Return 54

                        Case "M&B:  Native 1.011  (default)" : Return 54
                    End Select
                End Get
            End Property
            ''' <summary>
            ''' Text value paired by name with MoraleLostField below.
            ''' </summary>
            Public MoraleLost As String
            ''' <summary>
            ''' Every listed version returns 21. An unlisted version still returns 0, so a new
            ''' version needs its own Case here as well.
            ''' </summary>
            Public ReadOnly Property MoraleLostField As Integer
                Get
                    ' The Select is what makes an unlisted version give 0 rather than 21.
                    ' Replacing it with a constant 21 would change that result.
                    Select Case frmMain.modType
                        Case "WARBAND:  Native 1.143  (default)" : Return 21
                        Case "WARBAND:  Native 1.134" : Return 21
                        Case "WARBAND:  1257 AD 0.95pre10" : Return 21
                        Case "WARBAND:  Brytenwalda 1.332" : Return 21
                        Case "WARBAND:  Brytenwalda 1.335" : Return 21
                        Case "WARBAND:  Brytenwalda 1.36" : Return 21
                        Case "WARBAND:  Custom Commander 1.326" : Return 21
                        Case "WARBAND:  Diplomacy 3.3.2" : Return 21
                        Case "WARBAND:  Floris Mod Pack 2.30" : Return 21
                        Case "WARBAND:  Floris Mod Pack 2.40" : Return 21
                        Case "WARBAND:  Prophesy of Pendor 3.204" : Return 21
                        Case "WARBAND:  Prophesy of Pendor 3.205" : Return 21
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 21
                        Case "WARBAND:  Prophesy of Pendor 3.41" : Return 21

                        Case "WF&S:  Native 1.143  (default)" : Return 21
                        Case "WF&S:  Native 1.138 - 1.139" : Return 21

                        Case "M&B:  Native 1.011  (default)" : Return 21
                    End Select
                End Get
            End Property
            ''' <summary>
            ''' Text value paired by name with RecruitIntervalField below.
            ''' </summary>
            Public RecruitInterval As String
            ''' <summary>
            ''' This differs between versions of one mod: Floris 2.30 uses 28 and Floris 2.40 uses
            ''' 20. Each version needs its own entry.
            ''' </summary>
            Public ReadOnly Property RecruitIntervalField As Integer
                Get
                    ' Three values appear here. 12 is used by Native, 1257 AD, Diplomacy, Prophesy
                    ' of Pendor, WF&S and M&B. 20 is used by all Brytenwalda entries, Custom
                    ' Commander and Floris 2.40. 28 is used by Floris 2.30 alone.
                    Select Case frmMain.modType
                        Case "WARBAND:  Native 1.143  (default)" : Return 12
                        Case "WARBAND:  Native 1.134" : Return 12
                        Case "WARBAND:  1257 AD 0.95pre10" : Return 12
                        ' Brytenwalda keeps 20 across 1.332, 1.335 and 1.36, unlike its looting
                        ' index, which moves from 170 to 238 between those releases.
                        Case "WARBAND:  Brytenwalda 1.332" : Return 20
                        Case "WARBAND:  Brytenwalda 1.335" : Return 20
                        Case "WARBAND:  Brytenwalda 1.36" : Return 20
                        Case "WARBAND:  Custom Commander 1.326" : Return 20
                        Case "WARBAND:  Diplomacy 3.3.2" : Return 12
                        Case "WARBAND:  Floris Mod Pack 2.30" : Return 28
                        ' Floris 2.40 lines up with Brytenwalda and Custom Commander at 20, not
                        ' with Floris 2.30.
                        Case "WARBAND:  Floris Mod Pack 2.40" : Return 20
                        Case "WARBAND:  Prophesy of Pendor 3.204" : Return 12
                        Case "WARBAND:  Prophesy of Pendor 3.205" : Return 12
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 12
                        Case "WARBAND:  Prophesy of Pendor 3.41" : Return 12

                        Case "WF&S:  Native 1.143  (default)" : Return 12
                        Case "WF&S:  Native 1.138 - 1.139" : Return 12

                        Case "M&B:  Native 1.011  (default)" : Return 12
                    End Select
                End Get
            End Property
        End Structure

        Partial Public Structure _AILords
            ''' <summary>
            ''' Text value paired by name with BasePartySizeField below.
            ''' </summary>
            Public BasePartySize As String
            ''' <summary>
            ''' Every listed version returns 28, and anything unlisted returns 0, the same as
            ''' MoraleLostField.
            ''' </summary>
            Public ReadOnly Property BasePartySizeField As Integer
                Get
                    ' The getter reads frmMain.modType on each access. A caller that stores the
                    ' result before a version is chosen keeps that old number, possibly 0, after
                    ' the selection changes.
                    Select Case frmMain.modType
                        Case "WARBAND:  Native 1.143  (default)" : Return 28
                        Case "WARBAND:  Native 1.134" : Return 28
                        Case "WARBAND:  1257 AD 0.95pre10" : Return 28
                        Case "WARBAND:  Brytenwalda 1.332" : Return 28
                        Case "WARBAND:  Brytenwalda 1.335" : Return 28
                        Case "WARBAND:  Brytenwalda 1.36" : Return 28
                        Case "WARBAND:  Custom Commander 1.326" : Return 28
                        Case "WARBAND:  Diplomacy 3.3.2" : Return 28
                        Case "WARBAND:  Floris Mod Pack 2.30" : Return 28
                        Case "WARBAND:  Floris Mod Pack 2.40" : Return 28
                        Case "WARBAND:  Prophesy of Pendor 3.204" : Return 28
                        Case "WARBAND:  Prophesy of Pendor 3.205" : Return 28
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 28
                        Case "WARBAND:  Prophesy of Pendor 3.41" : Return 28

                        Case "WF&S:  Native 1.143  (default)" : Return 28
                        Case "WF&S:  Native 1.138 - 1.139" : Return 28

                        ' M&B uses the same 28 as Warband and WF&S, although its looting and
                        ' spotting indexes differ from theirs.
                        Case "M&B:  Native 1.011  (default)" : Return 28
                    End Select
                End Get
            End Property
            ''' <summary>
            ''' Unlike BasePartySize, this member and the ones below have no ...Field property next
            ''' to them here, so no version index is worked out for them in this declaration.
            ''' </summary>
            Public BonusSizeForLeader As String
            Public BonusSizeForMarshall As String
            Public BonusSizeForEachCastle As String
            ''' <summary>
            ''' These are plain Public String fields. Since _AILords is a Structure, assigning it to
            ''' another variable copies them, and changing the copy leaves the original unchanged.
            ''' </summary>
            Public Divider As String
            Public LevelModifier As String
            Public RenownPerTroop As String
            Public SizePerLeadership As String
        End Structure

#End Region


    End Class
End Namespace
