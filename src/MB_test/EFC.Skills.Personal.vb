' Supplies the per-mod level values for ten skills inside EFC, with one read-only property per
' skill. Each property chooses its number by matching frmMain.modType against the same thirteen
' mod label strings. No value is stored in the structure: every Get reads modType again, so a
' newly selected mod is seen on the next read without any reset call. All thirteen labels
' currently yield 5 for every skill here, so the tables only differ once a Case line is edited. A
' label that matches no case runs past Case Else to End Get, and the Integer getter then returns
' its default of 0.
Namespace MB_test
Partial Public Class EFC

    Partial Public Structure _Skills
        '--- Trait Skill Values Per Mod (version) ---

        'Power-Strike [ FULL ]
        Public ReadOnly Property skl_power_strike() As Integer
            Get
                ' The match is an exact string comparison, so the text in modType must carry the
                ' same double spaces after the colon and before any parenthesis. For example,
                ' "WARBAND:  Diplomacy 3.3.2" with two spaces returns 5, while the same text with
                ' one space falls to Case Else and gives 0.
                Select Case frmMain.modType
                    ' Each label has its own Case line rather than sharing a comma list, so one
                    ' mod's value can be changed by editing only its line.
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5

                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5

                    Case "WARBAND:  Brytenwalda 1.332" : Return 5

                    Case "WARBAND:  Custom Commander 1.326" : Return 5

                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5

                    ' The two Floris labels differ only in version text, and both must stay
                    ' listed; a label for a version not written here matches nothing.
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5

                    ' This single label covers the range 3.3 to 3.301 as literal text, so only
                    ' that exact combined string matches, not "3.3" or "3.301" alone.
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5

                    ' The WF&S label uses its own prefix and names a version range in one string,
                    ' so it matches only when modType holds that whole text.
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 5

                    Case "M&B:  Native 1.011  (default)" : Return 5

                    ' Case Else has no Return. Control reaches End Get, and the property yields 0
                    ' for an unlisted label. A Nothing or empty modType also matches no case and
                    ' gives 0.
                    Case Else
                End Select
            End Get
        End Property

        'Power-Throw [ FULL ]
        Public ReadOnly Property skl_power_throw() As Integer
            Get
                ' Uses the same label table and the same value as power strike, read independently
                ' each time. Throwing can take a different level for one mod without affecting
                ' strike or draw.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5

                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5

                    Case "WARBAND:  Brytenwalda 1.332" : Return 5

                    Case "WARBAND:  Custom Commander 1.326" : Return 5

                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 5

                    Case "M&B:  Native 1.011  (default)" : Return 5

                    ' As above, an unlisted label leaves this getter without a Return and it
                    ' yields 0, not 5.
                    Case Else
                End Select
            End Get
        End Property

        'Power-Draw [ FULL ]
        Public ReadOnly Property skl_power_draw() As Integer
            Get
                ' Uses the same thirteen labels. Changing power draw for one mod means editing
                ' only the matching Case line below.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5

                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5

                    Case "WARBAND:  Brytenwalda 1.332" : Return 5

                    Case "WARBAND:  Custom Commander 1.326" : Return 5

                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 5

                    Case "M&B:  Native 1.011  (default)" : Return 5

                    ' Falls through to the Integer default of 0 for any label not matched above.
                    Case Else
                End Select
            End Get
        End Property

        'Weapon-Master [ FULL ] --- used for ranged hit modification ---
        Public ReadOnly Property skl_weapon_master() As Integer
            Get
                ' Uses the same thirteen labels, all returning 5. Whatever ranged code reads this
                ' property receives the level exactly as returned here, with no scaling in this
                ' getter.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5

                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5

                    Case "WARBAND:  Brytenwalda 1.332" : Return 5

                    Case "WARBAND:  Custom Commander 1.326" : Return 5

                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 5

                    Case "M&B:  Native 1.011  (default)" : Return 5

                    ' An unmatched label gives 0 here too, so the value callers receive depends on
                    ' modType holding one of the listed strings exactly.
                    Case Else
                End Select
            End Get
        End Property

        'Ironflesh [ FULL ] --- used for armor reduction modifier in Melee & Ranged code---
        Public ReadOnly Property skl_ironflesh() As Integer
            Get
                ' Uses the same lookup pattern. Each Case returns its literal, so giving this
                ' skill a different level for one mod takes a change to that mod's line only.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5

                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5

                    Case "WARBAND:  Brytenwalda 1.332" : Return 5

                    Case "WARBAND:  Custom Commander 1.326" : Return 5

                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 5

                    Case "M&B:  Native 1.011  (default)" : Return 5

                    ' Unlisted labels reach the end of the getter and return 0.
                    Case Else
                End Select
            End Get
        End Property

        'Athletics [ FULL ]
        Public ReadOnly Property skl_athletics() As Integer
            Get
                ' Athletics repeats the thirteen-label table. Every listed label returns 5, traced
                ' for example from "M&B:  Native 1.011  (default)" straight to its Return.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5

                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5

                    Case "WARBAND:  Brytenwalda 1.332" : Return 5

                    Case "WARBAND:  Custom Commander 1.326" : Return 5

                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 5

                    Case "M&B:  Native 1.011  (default)" : Return 5

                    ' As in the other getters, an unmatched modType produces 0.
                    Case Else
                End Select
            End Get
        End Property

        'Riding [ FULL ]
        Public ReadOnly Property skl_riding() As Integer
            Get
                ' Riding follows the same exact-text match against the thirteen labels and returns
                ' 5 for each of them.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5

                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5

                    Case "WARBAND:  Brytenwalda 1.332" : Return 5

                    Case "WARBAND:  Custom Commander 1.326" : Return 5

                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 5

                    Case "M&B:  Native 1.011  (default)" : Return 5

                    ' No Return on this branch, so the property gives 0.
                    Case Else
                End Select
            End Get
        End Property

        'Horse-Archery [ FULL ] --- used for ranged hit modification
        Public ReadOnly Property skl_horse_archery() As Integer
            Get
                ' Horse archery shares the table and the value 5. Each read of the property
                ' re-evaluates modType.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5

                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5

                    Case "WARBAND:  Brytenwalda 1.332" : Return 5

                    Case "WARBAND:  Custom Commander 1.326" : Return 5

                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 5

                    Case "M&B:  Native 1.011  (default)" : Return 5

                    ' Unmatched labels yield the Integer default of 0.
                    Case Else
                End Select
            End Get
        End Property

        'Looting [ FULL ]
        Public ReadOnly Property skl_looting() As Integer
            Get
                ' Looting repeats the same thirteen cases. A new mod must be added here as well as
                ' in every other property, or this skill alone will read 0 for it.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5

                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5

                    Case "WARBAND:  Brytenwalda 1.332" : Return 5

                    Case "WARBAND:  Custom Commander 1.326" : Return 5

                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 5

                    Case "M&B:  Native 1.011  (default)" : Return 5

                    ' Falls through to 0 when modType matches none of the labels above.
                    Case Else
                End Select
            End Get
        End Property

        'Shield [ FULL ]
        Public ReadOnly Property skl_shield() As Integer
            Get
                ' Shield is the last of the ten properties and uses the same thirteen literal
                ' labels, each returning 5.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5

                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5

                    Case "WARBAND:  Brytenwalda 1.332" : Return 5

                    Case "WARBAND:  Custom Commander 1.326" : Return 5

                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5

                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5

                    ' The WF&S label here must match the other properties' text exactly, since
                    ' each getter compares against its own copy of the string.
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 5

                    Case "M&B:  Native 1.011  (default)" : Return 5

                    ' Like every getter in this structure, an unlisted or empty modType ends
                    ' without a Return and the property returns 0.
                    Case Else
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
