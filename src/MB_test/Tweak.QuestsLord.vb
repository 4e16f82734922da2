' Maps the mod selection held in frmMain.modType to a fixed integer for each of ten lord quests,
' with one read-only property per quest inside a structure that holds no fields. Every getter
' reads modType again on each call, so nothing is cached and a change to the selection shows up on
' the next read. Each getter matches the same thirteen strings in the same order, and the match is
' on the whole string, including the double spaces after each colon. A string outside that list
' reaches Case Else with no Return, and Visual Basic then yields the Integer default of 0, so
' modType must hold one of these exact strings before any property is read.
Namespace MB_test
Partial Public Class Tweak

    ''''''''''''''''''''''''''''''''
    ''''''''''''''''''''''''''''''''
    ''''''''''''''''''''''''''''''''  QUESTS
    ''''''''''''''''''''''''''''''''
    ''''''''''''''''''''''''''''''''

    Partial Structure _QuestsLord

        'DealWithBanditsAtVillage
        Public ReadOnly Property DealWithBanditsAtVillageField() As Integer
            Get

                ' Every listed selection returns -1 here, so for a known mod this property never
                ' gives a positive value. Only an unlisted selection produces something different,
                ' the default 0.
                Select Case frmMain.modType
                    ' Matching stops at the first equal string, and each case returns at once, so
                    ' the order of the cases does not change any result as long as no string
                    ' appears twice.
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    ' Has no statement of its own, so control drops to End Get without a Return
                    ' and the property gives 0 for any selection not matched above.
                    Case Else
                End Select

            End Get
        End Property


        'DeliverMessage
        Public ReadOnly Property DeliverMessageField() As Integer
            Get

                ' Most selections share the value 1857. The others sit at a fixed distance from
                ' it: 1819 is 38 lower, 1907 is 50 higher, and 1869 is 12 higher. The same -38,
                ' +50 and +12 pattern recurs in EscortLady and LendSurgeon.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 1857
                    Case "WARBAND:  Native 1.134" : Return 1857
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1819
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1907
                    Case "WARBAND:  Custom Commander 1.326" : Return 1857
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1857
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1857
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1857
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1869
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1869
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1869
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 1857
                    ' Returns 0, which is the same value an unmatched selection falls through to.
                    ' A caller therefore cannot tell this entry from an unknown mod by the result
                    ' alone.
                    Case "M&B:  Native 1.011  (default)" : Return 0
                    ' As in the other getters, an unlisted selection ends here and the property
                    ' returns 0.
                    Case Else
                End Select

            End Get
        End Property


        'DeliverMessageEnemyLord
        Public ReadOnly Property DeliverMessageEnemyLordField() As Integer
            Get

                ' Every listed selection returns -1, as in DealWithBanditsAtVillageField. A caller
                ' testing for -1 sees it for all known mods, while an unknown mod gives 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    ' Falls through to End Get, so an unknown selection gives 0 and not the -1
                    ' that every listed entry returns.
                    Case Else
                End Select

            End Get
        End Property


        'EscortLady
        Public ReadOnly Property EscortLadyField() As Integer
            Get

                ' Follows the same offsets as DeliverMessageField. The base value is 1978, and the
                ' other entries are 1940 (-38), 2028 (+50) and 1990 (+12).
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 1978
                    Case "WARBAND:  Native 1.134" : Return 1978
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1940
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2028
                    Case "WARBAND:  Custom Commander 1.326" : Return 1978
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1978
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1978
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1978
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1990
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1990
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1990
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 1978
                    ' Not a fixed offset from the base value. Here 1504 is 474 below 1978, while
                    ' in LendSurgeonField 1174 is 436 below 1610, so each single-game value has to
                    ' be kept as its own literal.
                    Case "M&B:  Native 1.011  (default)" : Return 1504
                    Case Else
                End Select

            End Get
        End Property


        'FollowSpy
        Public ReadOnly Property FollowSpyField() As Integer
            Get

                ' Uses a second offset pattern, shared by the five properties from here to
                ' LendCompanionField. The base value is 2668, and the other entries are 2625
                ' (-43), 2718 (+50) and 2684 (+16).
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 2668
                    Case "WARBAND:  Native 1.134" : Return 2668
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2625
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2718
                    Case "WARBAND:  Custom Commander 1.326" : Return 2668
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2668
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2668
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2668
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2684
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2684
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2684
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 2668
                    ' Stands apart from the offset pattern. 2173 is 495 below the base value 2668,
                    ' so it cannot be derived from the Warband entries.
                    Case "M&B:  Native 1.011  (default)" : Return 2173
                    Case Else
                End Select

            End Get
        End Property


        'HuntDownFugitive
        Public ReadOnly Property HuntDownFugitiveField() As Integer
            Get

                ' Uses the -43, +50 and +16 pattern. The base value 2347 gives 2304, 2397 and 2363
                ' for the other entries.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 2347
                    Case "WARBAND:  Native 1.134" : Return 2347
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2304
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2397
                    Case "WARBAND:  Custom Commander 1.326" : Return 2347
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2347
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2347
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2347
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2363
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2363
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2363
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 2347
                    ' As with the other single-game entries, 1864 is its own value, 483 below the
                    ' base value 2347.
                    Case "M&B:  Native 1.011  (default)" : Return 1864
                    Case Else
                End Select

            End Get
        End Property


        'IncriminateCommander
        Public ReadOnly Property IncriminateCommanderField() As Integer
            Get

                ' Uses the -43, +50 and +16 pattern. The base value 3308 gives 3265, 3358 and
                ' 3324.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3308
                    Case "WARBAND:  Native 1.134" : Return 3308
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3265
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3358
                    Case "WARBAND:  Custom Commander 1.326" : Return 3308
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3308
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3308
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3308
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3324
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3324
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3324
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 3308
                    Case "M&B:  Native 1.011  (default)" : Return 2795
                    ' Falls through with no Return, so an unknown selection yields 0.
                    Case Else
                End Select

            End Get
        End Property


        'KillMerchant
        Public ReadOnly Property KillMerchantField() As Integer
            Get

                ' Uses the -43, +50 and +16 pattern. The base value 2415 gives 2372, 2465 and
                ' 2431. An edit to one entry in a group does not update the others, because each
                ' case holds its own literal.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 2415
                    Case "WARBAND:  Native 1.134" : Return 2415
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2372
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2465
                    Case "WARBAND:  Custom Commander 1.326" : Return 2415
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2415
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2415
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2415
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2431
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2431
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2431
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 2415
                    Case "M&B:  Native 1.011  (default)" : Return 1928
                    ' Falls through with no Return, so an unknown selection yields 0.
                    Case Else
                End Select

            End Get
        End Property


        'LendCompanion
        Public ReadOnly Property LendCompanionField() As Integer
            Get

                ' Uses the -43, +50 and +16 pattern. The base value 2962 gives 2919, 3012 and
                ' 2978. The single-game entry 2457 is 505 below the base, not a fixed offset.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 2962
                    Case "WARBAND:  Native 1.134" : Return 2962
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2919
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3012
                    Case "WARBAND:  Custom Commander 1.326" : Return 2962
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2962
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2962
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2962
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2978
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2978
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2978
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 2962
                    Case "M&B:  Native 1.011  (default)" : Return 2457
                    ' Falls through with no Return, so an unknown selection yields 0.
                    Case Else
                End Select

            End Get
        End Property


        'LendSurgeon
        Public ReadOnly Property LendSurgeonField() As Integer
            Get

                ' Uses the -38, +50 and +12 pattern of DeliverMessageField and EscortLadyField.
                ' The base value 1610 gives 1572, 1660 and 1622.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 1610
                    Case "WARBAND:  Native 1.134" : Return 1610
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1572
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1660
                    Case "WARBAND:  Custom Commander 1.326" : Return 1610
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1610
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1610
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1610
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1622
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1622
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1622
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 1610
                    Case "M&B:  Native 1.011  (default)" : Return 1174
                    ' This is the last fall-through in the structure. An unlisted selection
                    ' returns 0 here as in every other getter, so a new mod string has to be added
                    ' as a case to all ten properties.
                    Case Else
                End Select

            End Get
        End Property


    End Structure

End Class
End Namespace
