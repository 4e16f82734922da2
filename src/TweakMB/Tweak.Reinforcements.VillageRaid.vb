' Supplies per-module integer constants for the reinforcement and siege tweaks, chosen by the text
' of the module currently held in frmMain.modType. Each read-only property of the partial
' structure _Reinforcements runs its own Select Case over the same seventeen module labels and
' returns the constant stored for that label, or 0 when the label matches none of them. The
' structure declares no fields, so every instance gives the same answers, and each read reflects
' whatever modType holds at that moment because nothing is cached. Supporting another module means
' adding a matching Case to every property here, since any property that lacks it falls through to
' 0.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _Reinforcements

        ''' <summary>
        ''' Every listed module yields 23 here, so the only distinction this property draws is
        ''' listed (23) versus unlisted (0); a caller can treat 0 as "no value known for this
        ''' module".
        ''' </summary>
        Public ReadOnly Property VillageRaidThresholdDefendersField() As Integer

            Get

                ' The selector is compared as a whole string against each Case label, so the
                ' module text must match a label character for character under the project's
                ' Option Compare setting, including the two spaces after the colon and the two
                ' spaces before a "(default)" suffix; a label that differs in spacing reaches Case
                ' Else.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 23
                    Case "WARBAND:  Native 1.134"
                        Return 23
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 23
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 23
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 23
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 23
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 23
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 23
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 23
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 23
                    Case "WF&S:  Native 1.143  (default)"
                        Return 23
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 23
                    Case "M&B:  Native 1.011  (default)"
                        Return 23
                    ' An empty modType or one that is Nothing also lands here, since no label
                    ' above is empty, so an unset selection reads as 0 rather than failing.
                    Case Else
                        'Module is not listed above for this modification
                        Return 0
                End Select

            End Get

        End Property

        ''' <summary>
        ''' Returns 8 for every listed module except the two later Brytenwalda entries, which give
        ''' -1. For example, "WARBAND:  Brytenwalda 1.332" returns 8 but "WARBAND:  Brytenwalda
        ''' 1.335" returns -1, so callers can see three outcomes: 8, -1, or 0 for an unlisted
        ''' module.
        ''' </summary>
        Public ReadOnly Property VillageRaidWavesAttackersField() As Integer

            Get

                ' modType is read again on every get, so changing the selected module changes this
                ' result on the next read with no reset step needed.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 8
                    Case "WARBAND:  Native 1.134"
                        Return 8
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 8
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 8
                    Case "WARBAND:  Brytenwalda 1.335"
                        ' The -1 starts at Brytenwalda 1.335, and 1.36 keeps it; the earlier 1.332
                        ' entry stays at 8.
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 8
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 8
                    Case "WF&S:  Native 1.143  (default)"
                        Return 8
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 8
                    Case "M&B:  Native 1.011  (default)"
                        Return 8
                    Case Else
                        'Module is not listed above for this modification
                        Return 0
                End Select

            End Get

        End Property

        ''' <summary>
        ''' Mirrors VillageRaidWavesAttackersField case by case: 8 for each listed module, -1 for
        ''' Brytenwalda 1.335 and 1.36, 0 for anything unlisted. A change to one of the two
        ''' properties for a given module usually needs checking against the other to keep the pair
        ''' consistent.
        ''' </summary>
        Public ReadOnly Property VillageRaidWavesDefendersField() As Integer

            Get

                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 8
                    Case "WARBAND:  Native 1.134"
                        Return 8
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 8
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 8
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 8
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 8
                    Case "WF&S:  Native 1.143  (default)"
                        Return 8
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 8
                    Case "M&B:  Native 1.011  (default)"
                        Return 8
                    Case Else
                        'Module is not listed above for this modification
                        Return 0
                End Select

            End Get

        End Property

        ''' <summary>
        ''' The values here vary the most between modules. Tracing a few: Native 1.134, 1.143 and
        ''' both WF&amp;S entries give 13, 1257 AD gives 14, Brytenwalda 1.332 gives 22 while
        ''' Brytenwalda 1.335 and 1.36 drop back to 13, every Prophesy of Pendor entry gives 17, and
        ''' M&amp;B Native 1.011 gives 12.
        ''' </summary>
        Public ReadOnly Property VillageRaidSkipCount_1() As Integer

            Get

                ' Same exact-string selection as the other properties; a module missing from this
                ' list returns 0 even if the other properties here do list it.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 13
                    Case "WARBAND:  Native 1.134"
                        Return 13
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 14
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 22
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 13
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 13
                    Case "WARBAND:  Custom Commander 1.326"
                        ' -1 here is shared by Custom Commander and both Floris entries, the same
                        ' three modules that get -1 from VillageRaidSkipCount_2.
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 13
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 17
                    Case "WF&S:  Native 1.143  (default)"
                        Return 13
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 13
                    Case "M&B:  Native 1.011  (default)"
                        ' The only label with 12, one less than the Warband and WF&S Native
                        ' entries at 13.
                        Return 12
                    Case Else
                        'Module is not listed above for this modification
                        Return 0
                End Select

            End Get

        End Property

        ''' <summary>
        ''' Listed modules return either 0 or -1, and the 0 they return equals the Case Else result.
        ''' So from this property alone a caller cannot tell an unlisted module from a listed one
        ''' such as "WARBAND:  Native 1.143  (default)"; only the three -1 modules stand out.
        ''' </summary>
        Public ReadOnly Property VillageRaidSkipCount_2() As Integer

            Get

                ' Unlike VillageRaidSkipCount_1, no module has a positive value here, so every
                ' result is either 0 or -1.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 0
                    Case "WARBAND:  Native 1.134"
                        Return 0
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 0
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 0
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 0
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 0
                    ' Custom Commander, Floris Mod Pack 2.30 and Floris Mod Pack 2.40 are the only
                    ' -1 cases, matching their -1 in VillageRaidSkipCount_1.
                    Case "WARBAND:  Custom Commander 1.326"
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 0
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 0
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 0
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 0
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 0
                    Case "WF&S:  Native 1.143  (default)"
                        Return 0
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 0
                    Case "M&B:  Native 1.011  (default)"
                        Return 0
                    ' Kept for uniformity with the other properties even though it returns the
                    ' same 0 as most listed cases.
                    Case Else
                        'Module is not listed above for this modification
                        Return 0
                End Select

            End Get

        End Property

        ''' <summary>
        ''' Returns 23 for every listed module except Brytenwalda 1.335 and 1.36, which give 48;
        ''' Brytenwalda 1.332 still gives 23, so the split falls between 1.332 and 1.335 just as in
        ''' the wave properties above.
        ''' </summary>
        Public ReadOnly Property SiegeBelfryThresholdAttackersField() As Integer

            Get

                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 23
                    Case "WARBAND:  Native 1.134"
                        Return 23
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 23
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 23
                    ' Same two Brytenwalda labels that return -1 for both wave properties; here
                    ' they return a larger positive value instead.
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 48
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 48
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 23
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 23
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 23
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 23
                    Case "WF&S:  Native 1.143  (default)"
                        Return 23
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 23
                    Case "M&B:  Native 1.011  (default)"
                        Return 23
                    Case Else
                        'Module is not listed above for this modification
                        Return 0
                End Select

            End Get

        End Property

        ''' <summary>
        ''' Pairs with SiegeBelfryThresholdAttackersField. For most listed modules the two values
        ''' sit one apart (23 and 24), but for Brytenwalda 1.335 and 1.36 they become 48 and 35, so
        ''' the defenders value is then smaller than the attackers value rather than one larger.
        ''' </summary>
        Public ReadOnly Property SiegeBelfryThresholdDefendersField() As Integer

            Get

                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 24
                    Case "WARBAND:  Native 1.134"
                        Return 24
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 24
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 24
                    ' 35 applies only to the two later Brytenwalda labels; every other listed
                    ' module returns 24.
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 35
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 35
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 24
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 24
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 24
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 24
                    Case "WF&S:  Native 1.143  (default)"
                        Return 24
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 24
                    Case "M&B:  Native 1.011  (default)"
                        Return 24
                    ' As in the other properties, an unlisted module gives 0 for both belfry
                    ' values rather than the common 23 or 24.
                    Case Else
                        'Module is not listed above for this modification
                        Return 0
                End Select

            End Get

        End Property

    End Structure


End Class
End Namespace
