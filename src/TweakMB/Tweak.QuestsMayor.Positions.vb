Option Strict Off
Option Explicit On


Namespace TweakMB
Partial Public Class Tweak
    Partial Public Structure _QuestsMayor
        ''' <summary>
        ''' Returns this quest's position for the mod chosen in frmMain.modType. An unlisted mod
        ''' string matches no Case, so the property returns 0, the Integer default, rather than
        ''' raising an error. In every mod the seven fields in this structure run in ascending
        ''' order, from DeliverWineToTownField up to DealWithNightBanditsField.
        ''' </summary>
        Public ReadOnly Property DeliverWineToTownField() As Integer
            Get

                '------------------------------------------------------------------------------------------------------
                ' Deliver_wine_to_town_field

                Select Case frmMain.modType
                    ' Case labels must match the modType text exactly, including the two spaces
                    ' after the colon and before "(default)". Adding a mod means adding the same
                    ' label to all seven properties, or the missed ones return 0 for it.
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Assigning to the property's own name sets the value the Get returns, and
                        ' Select Case runs only the first Case whose label equals modType. How the
                        ' strings compare, including letter case, follows the project's Option
                        ' Compare setting.
                        DeliverWineToTownField = 810
                    Case "WARBAND:  Native 1.134"
                        ' Native 1.134 returns the same number as Native 1.143 here and in each of
                        ' the six properties below, so the two labels always give identical
                        ' positions.
                        DeliverWineToTownField = 810
                    ' 1257 AD sits 27 below Native for the first three fields (783 against 810),
                    ' then 38 below from MoveCattleField on, so one fixed offset cannot derive its
                    ' entries.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' 783 = 810 - 27. That 27 gap to Native holds through KidnappedGirlField
                        ' (898 = 925 - 27), until 1257 AD's shorter step at MoveCattleField widens
                        ' it to 38.
                        DeliverWineToTownField = 783
                    ' Brytenwalda 1.332 is Native plus 50 in all seven fields, for example 810 +
                    ' 50 = 860 here.
                    Case "WARBAND:  Brytenwalda 1.332"
                        DeliverWineToTownField = 860
                    ' Brytenwalda 1.335 and 1.36 equal 1.332 up to MoveCattleField, then sit 18
                    ' higher from PersuadePeaceField on (1142 against 1160).
                    Case "WARBAND:  Brytenwalda 1.335"
                        DeliverWineToTownField = 860
                    ' Brytenwalda 1.36 matches 1.335 in every one of the seven properties, so
                    ' these two labels always return the same number.
                    Case "WARBAND:  Brytenwalda 1.36"
                        DeliverWineToTownField = 860
                    ' Custom Commander, Diplomacy and both Floris versions share Native's values
                    ' in every field.
                    Case "WARBAND:  Custom Commander 1.326"
                        DeliverWineToTownField = 810
                    Case "WARBAND:  Diplomacy 3.3.2"
                        DeliverWineToTownField = 810
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        DeliverWineToTownField = 810
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        ' Floris 2.40 returns 810, the same as 2.30, and the two Floris labels
                        ' never differ in any of the seven properties.
                        DeliverWineToTownField = 810
                    ' All four Prophesy of Pendor versions are Native plus 12 in every field, for
                    ' example 810 + 12 = 822.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' Because the Prophesy offset is a constant 12, its steps between fields
                        ' are exactly Native's: 43, 72, 56, 111, 59 and 37 (865 - 822 = 43, and so
                        ' on up to 1200 - 1163 = 37).
                        DeliverWineToTownField = 822
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        DeliverWineToTownField = 822
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        DeliverWineToTownField = 822
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        DeliverWineToTownField = 822
                    ' WF&S 1.143 sits 124 above Native for the first two fields, 120 for the next
                    ' two and 80 for the last three, so its gaps between quests differ from
                    ' Warband's.
                    Case "WF&S:  Native 1.143  (default)"
                        ' 934 = 810 + 124. The lead over Native later shrinks to 120 and then 80,
                        ' because WF&S 1.143 steps 68 and 71 where Warband steps 72 and 111 (124 -
                        ' 4 = 120, 120 - 40 = 80).
                        DeliverWineToTownField = 934
                    ' WF&S 1.138 - 1.139 carries Warband Native's values, not those of WF&S 1.143.
                    Case "WF&S:  Native 1.138 - 1.139"
                        ' Choosing this label instead of WF&S 1.143 gives 810 rather than 934. The
                        ' gap is 124 here and narrows to 80 by DealWithNightBanditsField.
                        DeliverWineToTownField = 810
                    ' M&B's gaps between quests match WF&S 1.143's (43, 68, 56, 71, 59, 37), not
                    ' Warband's.
                    Case "M&B:  Native 1.011  (default)"
                        ' 509 is exactly 425 below WF&S 1.143's 934, and that 425 difference holds
                        ' in all seven properties. For example, 843 against 1268 in
                        ' DealWithNightBanditsField.
                        DeliverWineToTownField = 509
                End Select

            End Get
        End Property

        ''' <summary>
        ''' In every Warband entry this is 43 above DeliverWineToTownField (810 + 43 = 853).
        ''' WF&amp;S 1.143 and M&amp;B keep the same 43 step.
        ''' </summary>
        Public ReadOnly Property TroublesomeBanditsField() As Integer
            Get

                '------------------------------------------------------------------------------------------------------
                ' Troublesome_bandits_field

                Select Case frmMain.modType
                    ' Each property reads frmMain.modType again on every call, so changing modType
                    ' between two reads can mix positions from two different mods. For Native, 853
                    ' = 810 + 43.
                    Case "WARBAND:  Native 1.143  (default)"
                        TroublesomeBanditsField = 853
                    Case "WARBAND:  Native 1.134"
                        TroublesomeBanditsField = 853
                    ' 826 = 783 + 43, so 1257 AD is still 27 below Native's 853.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        TroublesomeBanditsField = 826
                    ' 903 is Native's 853 plus the Brytenwalda offset of 50, and all three
                    ' Brytenwalda labels still agree here.
                    Case "WARBAND:  Brytenwalda 1.332"
                        TroublesomeBanditsField = 903
                    Case "WARBAND:  Brytenwalda 1.335"
                        TroublesomeBanditsField = 903
                    Case "WARBAND:  Brytenwalda 1.36"
                        TroublesomeBanditsField = 903
                    Case "WARBAND:  Custom Commander 1.326"
                        TroublesomeBanditsField = 853
                    Case "WARBAND:  Diplomacy 3.3.2"
                        TroublesomeBanditsField = 853
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        TroublesomeBanditsField = 853
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        TroublesomeBanditsField = 853
                    ' 865 = 853 + 12, the Prophesy offset.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        TroublesomeBanditsField = 865
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        TroublesomeBanditsField = 865
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        TroublesomeBanditsField = 865
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        TroublesomeBanditsField = 865
                    ' 977 = 934 + 43. Both this entry and Native step 43 here, so the lead over
                    ' Native's 853 stays at 124.
                    Case "WF&S:  Native 1.143  (default)"
                        TroublesomeBanditsField = 977
                    Case "WF&S:  Native 1.138 - 1.139"
                        TroublesomeBanditsField = 853
                    ' 552 = 509 + 43, and 977 - 552 = 425, the same fixed gap to WF&S 1.143 as in
                    ' every field.
                    Case "M&B:  Native 1.011  (default)"
                        TroublesomeBanditsField = 552
                End Select

            End Get
        End Property

        ''' <summary>
        ''' Warband entries sit 72 above TroublesomeBanditsField (853 + 72 = 925). WF&amp;S 1.143
        ''' and M&amp;B use 68 (977 + 68 = 1045).
        ''' </summary>
        Public ReadOnly Property KidnappedGirlField() As Integer
            Get

                '------------------------------------------------------------------------------------------------------
                ' Kidnapped_girl_field

                Select Case frmMain.modType
                    ' 925 = 853 + 72.
                    Case "WARBAND:  Native 1.143  (default)"
                        KidnappedGirlField = 925
                    Case "WARBAND:  Native 1.134"
                        KidnappedGirlField = 925
                    ' 898 = 826 + 72, still 27 below Native's 925. This is the last property where
                    ' 1257 AD's gap to Native is 27.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        KidnappedGirlField = 898
                    ' 975 = 925 + 50. All three Brytenwalda labels still return the same number
                    ' here.
                    Case "WARBAND:  Brytenwalda 1.332"
                        KidnappedGirlField = 975
                    Case "WARBAND:  Brytenwalda 1.335"
                        KidnappedGirlField = 975
                    Case "WARBAND:  Brytenwalda 1.36"
                        KidnappedGirlField = 975
                    Case "WARBAND:  Custom Commander 1.326"
                        KidnappedGirlField = 925
                    Case "WARBAND:  Diplomacy 3.3.2"
                        KidnappedGirlField = 925
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        KidnappedGirlField = 925
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        KidnappedGirlField = 925
                    ' 937 = 925 + 12.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        KidnappedGirlField = 937
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        KidnappedGirlField = 937
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        KidnappedGirlField = 937
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        KidnappedGirlField = 937
                    ' 1045 = 977 + 68. The 68 step is 4 short of Warband's 72, which cuts WF&S
                    ' 1.143's lead over Native from 124 to 120 (1045 - 925).
                    Case "WF&S:  Native 1.143  (default)"
                        KidnappedGirlField = 1045
                    ' WF&S 1.138 - 1.139 keeps Warband's 72 step (853 + 72 = 925), not the 68 step
                    ' of WF&S 1.143.
                    Case "WF&S:  Native 1.138 - 1.139"
                        KidnappedGirlField = 925
                    ' 620 = 552 + 68, the same short step WF&S 1.143 takes.
                    Case "M&B:  Native 1.011  (default)"
                        KidnappedGirlField = 620
                End Select

            End Get
        End Property

        ''' <summary>
        ''' Usually 56 above KidnappedGirlField (925 + 56 = 981). 1257 AD is the exception: it steps
        ''' only 45 (898 + 45 = 943).
        ''' </summary>
        Public ReadOnly Property MoveCattleField() As Integer
            Get

                '------------------------------------------------------------------------------------------------------
                ' Move_cattle_quest_field

                Select Case frmMain.modType
                    ' 981 = 925 + 56.
                    Case "WARBAND:  Native 1.143  (default)"
                        MoveCattleField = 981
                    Case "WARBAND:  Native 1.134"
                        MoveCattleField = 981
                    ' 943 = 898 + 45. That step is 11 short of Native's 56, so 1257 AD moves from
                    ' 27 to 38 below Native (981 - 943 = 38) and stays 38 below in the three later
                    ' properties.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        MoveCattleField = 943
                    ' 1031 = 981 + 50. This is the last property in which all three Brytenwalda
                    ' labels return the same number.
                    Case "WARBAND:  Brytenwalda 1.332"
                        MoveCattleField = 1031
                    Case "WARBAND:  Brytenwalda 1.335"
                        MoveCattleField = 1031
                    Case "WARBAND:  Brytenwalda 1.36"
                        MoveCattleField = 1031
                    Case "WARBAND:  Custom Commander 1.326"
                        MoveCattleField = 981
                    Case "WARBAND:  Diplomacy 3.3.2"
                        MoveCattleField = 981
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        MoveCattleField = 981
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        MoveCattleField = 981
                    ' 993 = 981 + 12.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        MoveCattleField = 993
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        MoveCattleField = 993
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        MoveCattleField = 993
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        MoveCattleField = 993
                    ' 1101 = 1045 + 56. Both this entry and Native step 56 here, so the lead over
                    ' Native stays at 120.
                    Case "WF&S:  Native 1.143  (default)"
                        MoveCattleField = 1101
                    Case "WF&S:  Native 1.138 - 1.139"
                        MoveCattleField = 981
                    ' 676 = 620 + 56.
                    Case "M&B:  Native 1.011  (default)"
                        MoveCattleField = 676
                End Select

            End Get
        End Property

        ''' <summary>
        ''' Warband entries sit 111 above MoveCattleField (981 + 111 = 1092). Brytenwalda 1.335 and
        ''' 1.36 step 129, and WF&amp;S 1.143 and M&amp;B step 71.
        ''' </summary>
        Public ReadOnly Property PersuadePeaceField() As Integer
            Get

                '------------------------------------------------------------------------------------------------------
                ' Persuade_lords_into_peace_field

                Select Case frmMain.modType
                    ' 1092 = 981 + 111, the widest gap between two neighbouring properties for
                    ' Native.
                    Case "WARBAND:  Native 1.143  (default)"
                        PersuadePeaceField = 1092
                    Case "WARBAND:  Native 1.134"
                        PersuadePeaceField = 1092
                    ' 1054 = 943 + 111, which keeps 1257 AD 38 below Native's 1092.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        PersuadePeaceField = 1054
                    ' 1142 = 1031 + 111, which is Native's 1092 plus 50, as in every Brytenwalda
                    ' 1.332 field.
                    Case "WARBAND:  Brytenwalda 1.332"
                        PersuadePeaceField = 1142
                    ' 1160 = 1031 + 129. The extra 18 over 1.332's step carries into the last two
                    ' properties: 1219 and 1256 against 1201 and 1238.
                    Case "WARBAND:  Brytenwalda 1.335"
                        PersuadePeaceField = 1160
                    Case "WARBAND:  Brytenwalda 1.36"
                        PersuadePeaceField = 1160
                    Case "WARBAND:  Custom Commander 1.326"
                        PersuadePeaceField = 1092
                    Case "WARBAND:  Diplomacy 3.3.2"
                        PersuadePeaceField = 1092
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        PersuadePeaceField = 1092
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        PersuadePeaceField = 1092
                    ' 1104 = 1092 + 12.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        PersuadePeaceField = 1104
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        PersuadePeaceField = 1104
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        PersuadePeaceField = 1104
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        PersuadePeaceField = 1104
                    ' 1172 = 1101 + 71. That step is 40 short of Native's 111, so WF&S 1.143's
                    ' lead over Native drops from 120 to 80 (1172 - 1092).
                    Case "WF&S:  Native 1.143  (default)"
                        PersuadePeaceField = 1172
                    ' WF&S 1.138 - 1.139 keeps Warband's 111 step (981 + 111 = 1092), unlike WF&S
                    ' 1.143's 71.
                    Case "WF&S:  Native 1.138 - 1.139"
                        PersuadePeaceField = 1092
                    ' 747 = 676 + 71.
                    Case "M&B:  Native 1.011  (default)"
                        PersuadePeaceField = 747
                End Select

            End Get
        End Property

        ''' <summary>
        ''' Every mod in the table places this 59 above PersuadePeaceField, for example 1092 + 59 =
        ''' 1151.
        ''' </summary>
        Public ReadOnly Property DealWithLootersField() As Integer
            Get

                '------------------------------------------------------------------------------------------------------
                ' Deal_with_looters_field

                Select Case frmMain.modType
                    ' 1151 = 1092 + 59.
                    Case "WARBAND:  Native 1.143  (default)"
                        DealWithLootersField = 1151
                    Case "WARBAND:  Native 1.134"
                        DealWithLootersField = 1151
                    ' 1113 = 1054 + 59, still 38 below Native.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        DealWithLootersField = 1113
                    Case "WARBAND:  Brytenwalda 1.332"
                        DealWithLootersField = 1201
                    ' 1219 = 1160 + 59, 18 above Brytenwalda 1.332's 1201.
                    Case "WARBAND:  Brytenwalda 1.335"
                        DealWithLootersField = 1219
                    Case "WARBAND:  Brytenwalda 1.36"
                        DealWithLootersField = 1219
                    Case "WARBAND:  Custom Commander 1.326"
                        DealWithLootersField = 1151
                    Case "WARBAND:  Diplomacy 3.3.2"
                        DealWithLootersField = 1151
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        DealWithLootersField = 1151
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        DealWithLootersField = 1151
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        DealWithLootersField = 1163
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        DealWithLootersField = 1163
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        DealWithLootersField = 1163
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        DealWithLootersField = 1163
                    ' 1231 = 1172 + 59. Both this entry and Native step 59 here, so the lead over
                    ' Native stays at 80.
                    Case "WF&S:  Native 1.143  (default)"
                        DealWithLootersField = 1231
                    Case "WF&S:  Native 1.138 - 1.139"
                        DealWithLootersField = 1151
                    ' 806 = 747 + 59.
                    Case "M&B:  Native 1.011  (default)"
                        DealWithLootersField = 806
                End Select

            End Get
        End Property

        ''' <summary>
        ''' Every mod in the table places this 37 above DealWithLootersField, for example 1151 + 37
        ''' = 1188.
        ''' </summary>
        Public ReadOnly Property DealWithNightBanditsField() As Integer
            Get

                '------------------------------------------------------------------------------------------------------
                ' Deal_with_night_bandits_field

                Select Case frmMain.modType
                    ' 1188 = 1151 + 37. Each property here is higher than the one before, so this
                    ' is Native's largest value, and its span over the seven fields is 1188 - 810
                    ' = 378.
                    Case "WARBAND:  Native 1.143  (default)"
                        DealWithNightBanditsField = 1188
                    Case "WARBAND:  Native 1.134"
                        DealWithNightBanditsField = 1188
                    ' 1150 = 1113 + 37, ending 38 below Native.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        DealWithNightBanditsField = 1150
                    Case "WARBAND:  Brytenwalda 1.332"
                        DealWithNightBanditsField = 1238
                    ' 1256 = 1219 + 37. Brytenwalda 1.335 and 1.36 end 68 above Native (1256 -
                    ' 1188), while 1.332 ends 50 above.
                    Case "WARBAND:  Brytenwalda 1.335"
                        DealWithNightBanditsField = 1256
                    Case "WARBAND:  Brytenwalda 1.36"
                        DealWithNightBanditsField = 1256
                    Case "WARBAND:  Custom Commander 1.326"
                        DealWithNightBanditsField = 1188
                    Case "WARBAND:  Diplomacy 3.3.2"
                        DealWithNightBanditsField = 1188
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        DealWithNightBanditsField = 1188
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        DealWithNightBanditsField = 1188
                    ' 1200 = 1188 + 12.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        DealWithNightBanditsField = 1200
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        DealWithNightBanditsField = 1200
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        DealWithNightBanditsField = 1200
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        DealWithNightBanditsField = 1200
                    ' 1268 = 1231 + 37. WF&S 1.143 ends 80 above Native and 425 above M&B.
                    Case "WF&S:  Native 1.143  (default)"
                        DealWithNightBanditsField = 1268
                    Case "WF&S:  Native 1.138 - 1.139"
                        DealWithNightBanditsField = 1188
                    ' 843 = 806 + 37. Across the seven fields M&B spans 843 - 509 = 334, the same
                    ' span as WF&S 1.143 (1268 - 934).
                    Case "M&B:  Native 1.011  (default)"
                        DealWithNightBanditsField = 843
                End Select

            End Get
        End Property
    End Structure
End Class
End Namespace
