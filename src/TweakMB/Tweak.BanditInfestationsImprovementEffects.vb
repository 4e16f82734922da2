' Each property here maps the mod currently chosen in frmMain.modType, a display string, to a
' fixed integer for one bandit-infestation or improvement-effect setting. Every property is a
' Select Case over the same seventeen mod strings and returns the number listed for the match.
' Nothing is cached, so changing modType changes what the next read returns, and any instance of
' either structure gives the same answer. The String fields in _ImprovementEffects sit beside
' these properties, but no property shown here reads or writes them.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _BanditInfestations
        ''' <summary>
        ''' Returns only two values: 148 for Warband Native 1.143 and for Brytenwalda 1.335 and
        ''' 1.36, and 110 for every other listed mod. For example, "WARBAND:  Brytenwalda 1.332"
        ''' yields 110, while "WARBAND:  Brytenwalda 1.335" yields 148, so neighbouring releases of
        ''' the same mod can differ.
        ''' </summary>
        Public ReadOnly Property ChanceForInfestationField As Integer
            Get
                ' modType is read fresh on every call, and a case matches only when the text is
                ' identical in spacing, including the two spaces after the colon and before
                ' "(default)". A label edited elsewhere without the same spacing silently falls to
                ' Case Else.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"       ' default
                        Return 148
                    Case "WARBAND:  Native 1.134"
                        Return 110
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 110
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 110
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 148
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 148
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 110
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 110
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 110
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 110
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 110
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 110
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 110
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 110
                    Case "WF&S:  Native 1.143  (default)"
                        Return 110
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 110
                    Case "M&B:  Native 1.011  (default)"
                        Return 110
                    ' Nothing runs here, so the getter ends without a Return and Visual Basic
                    ' gives the Integer default, 0. Any mod string not listed above therefore
                    ' reads as 0 rather than raising an error.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Values range from 249 for M&amp;B Native 1.011 to 470 for Brytenwalda 1.335 and 1.36.
        ''' Most Warband mods share 298, while 1257 AD, Brytenwalda and Prophesy of Pendor each have
        ''' their own number.
        ''' </summary>
        Public ReadOnly Property FarmersMaxField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"       ' default
                        Return 298
                    Case "WARBAND:  Native 1.134"
                        Return 298
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 305
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 466
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 470
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 470
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 298
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 298
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 298
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 298
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 415
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 415
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 415
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 415
                    Case "WF&S:  Native 1.143  (default)"
                        Return 280
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 298
                    Case "M&B:  Native 1.011  (default)"
                        Return 249
                    ' As in the other properties, an unlisted mod ends the getter with no Return
                    ' and reads as 0.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' For every listed mod this is exactly one less than FarmersMaxField for the same mod:
        ''' 1257 AD gives 304 against 305, and M&amp;B 1.011 gives 248 against 249. When adding or
        ''' changing a mod, keep the two properties in step so that this gap stays one.
        ''' </summary>
        Public ReadOnly Property FarmersMinField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"       ' default
                        Return 297
                    Case "WARBAND:  Native 1.134"
                        Return 297
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 304
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 465
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 469
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 469
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 297
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 297
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 297
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 297
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 414
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 414
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 414
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 414
                    ' The two WF&S entries are not interchangeable. Native 1.143 gives 279, while
                    ' 1.138 - 1.139 gives 297, the same value as Warband Native.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 279
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 297
                    Case "M&B:  Native 1.011  (default)"
                        Return 248
                    ' An unmatched string returns 0 here as well, which breaks the one-apart
                    ' pairing with FarmersMaxField because both then read 0.
                    Case Else
                End Select
            End Get
        End Property


    End Structure

    Partial Public Structure _ImprovementEffects
        ''' <summary>
        ''' These seven public String fields are mutable and belong to a structure, so assigning a
        ''' _ImprovementEffects value copies them rather than sharing them. The Integer properties
        ''' below are computed only from modType and never from these fields.
        ''' </summary>
        Public MillInitialProsperityIncrease As String
        Public MillPermanentProsperityIncrease As String
        Public SchoolRelationGained As String
        Public SchoolRelationGainInterval As String
        Public WatchTowerAdditionalLootingTime As String
        Public WatchTowerAdditionalLootingTimeDivider As String
        Public WatchTowerSpottingDistance As String

        ''' <summary>
        ''' Returns 74 for every listed mod except the three Brytenwalda entries, which return 75.
        ''' </summary>
        Public ReadOnly Property MillInitialProsperityIncreaseField As Integer
            Get
                ' Uses the same exact-text matching on modType as every other property, so a mod
                ' added to one Select Case must be added to all of them, or it reads 0 in the ones
                ' that miss it.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"       ' default
                        Return 74
                    Case "WARBAND:  Native 1.134"
                        Return 74
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 74
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 75
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 75
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 75
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 74
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 74
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 74
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 74
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 74
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 74
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 74
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 74
                    Case "WF&S:  Native 1.143  (default)"
                        Return 74
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 74
                    Case "M&B:  Native 1.011  (default)"
                        Return 74
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 42 for all listed mods except WF&amp;S Native 1.143 and M&amp;B Native 1.011,
        ''' which both return 56. WF&amp;S 1.138 - 1.139 stays at 42, so the WF&amp;S split differs
        ''' from the one in MillInitialProsperityIncreaseField.
        ''' </summary>
        Public ReadOnly Property MillPermanentProsperityIncreaseField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"       ' default
                        Return 42
                    Case "WARBAND:  Native 1.134"
                        Return 42
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 42
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 42
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 42
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 42
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 42
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 42
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 42
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 42
                    ' This entry and M&B 1.011 are the only two that depart from the common value
                    ' here, and they are the same two that depart in SchoolRelationGainedField.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 56
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 42
                    Case "M&B:  Native 1.011  (default)"
                        Return 56
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 26 for all listed mods except WF&amp;S Native 1.143 and M&amp;B Native 1.011,
        ''' which return 21. This follows the same split as MillPermanentProsperityIncreaseField,
        ''' where those two mods give 56 instead of 42.
        ''' </summary>
        Public ReadOnly Property SchoolRelationGainedField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"       ' default
                        Return 26
                    Case "WARBAND:  Native 1.134"
                        Return 26
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 26
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 26
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 26
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 26
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 26
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 26
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 26
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 26
                    Case "WF&S:  Native 1.143  (default)"
                        Return 21
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 26
                    Case "M&B:  Native 1.011  (default)"
                        Return 21
                    ' An unlisted mod falls through here with no Return and reads 0.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every listed mod returns 1, so the result differs only for a mod string that is not
        ''' listed, which reads 0.
        ''' </summary>
        Public ReadOnly Property SchoolRelationGainIntervalField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"       ' default
                        Return 1
                    Case "WARBAND:  Native 1.134"
                        Return 1
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 1
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 1
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 1
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 1
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 1
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 1
                    Case "WF&S:  Native 1.143  (default)"
                        Return 1
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 1
                    Case "M&B:  Native 1.011  (default)"
                        Return 1
                    ' This is the last empty Case Else, with the same outcome as the others: the
                    ' getter returns 0 for any mod name missing from the list.
                    Case Else
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
