Imports System.IO
Imports System.ComponentModel
Namespace MB_test
Partial Public Class Tweak

#Region "File Scripts"

    Partial Structure _ArenaMeleeRewards

        ''' <summary>
        ''' Each property keeps no state and reads frmMain.modType on every Get, so a value read
        ''' before the user picks another edition is not refreshed. All thirteen listed editions
        ''' return 20 here.
        ''' </summary>
        Public ReadOnly Property Round1RewardDisplayAfterWinField() As Int32
            Get
                ' Adding an edition means adding a Case to every property in this structure. A
                ' property that lacks it returns 0 for that edition while the others return real
                ' values.
                Select Case frmMain.modType
                    ' The Case labels must match modType exactly, including the two spaces after
                    ' the colon and the two before "(default)". A label that differs only in
                    ' spacing falls through to Case Else.
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Return leaves the Get at once, so no later Case is tested after modType
                        ' has matched. A call therefore makes at most thirteen string comparisons
                        ' before it reaches a value or Case Else.
                        Return 20
                    Case "WARBAND:  Native 1.134"
                        ' Native 1.134 gets the same value as Native 1.143 in every property of
                        ' this structure. Switching between these two Warband editions changes
                        ' none of the numbers read here.
                        Return 20
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' Each label is compared with modType as a whole string. "1257 AD
                        ' 0.95pre10" matches only that exact edition string, not a longer name
                        ' that merely contains it.
                        Return 20
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 20
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 20
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 20
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 20
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 20
                    ' Pendor 3.204 and 3.205 are separate labels with equal results. Each needs
                    ' its own Case because Select Case compares the full text, not a version
                    ' number.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 20
                    ' "3.3 - 3.301" is one literal label whose text names a range. Without the To
                    ' keyword, Select Case does not treat it as a range, so a modType of the
                    ' Pendor 3.3 string on its own would not match here.
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 20
                    ' The WF&S and M&B entries share the Warband value, so all three game prefixes
                    ' give the same number in this structure.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        ' "1.138 - 1.139" is likewise a single string to match, not a span of
                        ' versions, so each edition string must appear exactly as written.
                        Return 20
                    Case "M&B:  Native 1.011  (default)"
                        Return 20
                    ' Nothing is returned here, so an unlisted edition leaves the property at
                    ' Int32's default of 0 and raises no error. Callers get no signal that the
                    ' edition was unknown.
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every listed edition returns 12, which differs from the 20 of the After Win and Intro2
        ''' variants for round 1.
        ''' </summary>
        Public ReadOnly Property Round1RewardDisplayIntroField() As Int32
            Get
                ' String labels are compared under the Option Compare setting in force. Under
                ' Binary, letter case matters too, so a label that differs only in case also
                ' reaches Case Else.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' For Native 1.143, a caller reading both round 1 reward display
                        ' properties gets 12 here and 20 from Round1RewardDisplayAfterWinField, a
                        ' gap of 8.
                        Return 12
                    Case "WARBAND:  Native 1.134"
                        Return 12
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 12
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 12
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 12
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 12
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 12
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 12
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 12
                    Case "M&B:  Native 1.011  (default)"
                        Return 12
                    ' No listed edition in this property yields 0. A result of 0 from this Get can
                    ' therefore come only through this branch.
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every listed edition returns 20, the same as Round1RewardDisplayAfterWinField. The two
        ''' are separate properties, so changing one leaves the other untouched.
        ''' </summary>
        Public ReadOnly Property Round1RewardDisplayIntro2Field() As Int32
            Get
                ' The test expression is evaluated once at the top of the Select. That single
                ' value is then compared with each label in turn, from the first Case down.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' For Native 1.143 this 20 equals the After Win value.
                        ' Round1RewardDisplayIntroField gives 12 for the same edition, so of the
                        ' three round 1 reward display properties only the plain Intro one
                        ' differs.
                        Return 20
                    Case "WARBAND:  Native 1.134"
                        Return 20
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 20
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 20
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 20
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 20
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 20
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 20
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 20
                    Case "M&B:  Native 1.011  (default)"
                        Return 20
                    ' As in the other properties, an unmatched edition yields 0 here. No listed
                    ' edition returns 0, so that result marks an unknown modType.
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every listed edition returns 12, the same number as Round1RewardDisplayIntroField. They
        ''' are kept as separate properties and do not read each other.
        ''' </summary>
        Public ReadOnly Property Round1ToDefeatField() As Int32
            Get
                ' This Get reads no field of the structure, only modType. Two copies of
                ' _ArenaMeleeRewards therefore return the same number whenever they are read under
                ' the same edition.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' For Native 1.143, Round1ToDefeatField gives 12 and
                        ' Round1ToDefeatIntroField gives 8, so the plain property is 4 more than
                        ' its Intro variant.
                        Return 12
                    Case "WARBAND:  Native 1.134"
                        Return 12
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 12
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 12
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 12
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 12
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 12
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 12
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 12
                    Case "M&B:  Native 1.011  (default)"
                        Return 12
                    ' An unknown edition gives 0 here even though every listed edition gives 12,
                    ' which is a larger jump than in the Intro variants that drop from 8 to 0.
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every listed edition returns 8.
        ''' </summary>
        Public ReadOnly Property Round1ToDefeatIntroField() As Int32
            Get
                ' Renaming an edition string means editing its label in each of the ten properties
                ' here. If one is missed, only that property drops to 0 while the rest keep
                ' matching.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' For the same edition, 8 is 4 less than Round1ToDefeatField's 12.
                        Return 8
                    Case "WARBAND:  Native 1.134"
                        Return 8
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 8
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 8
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 8
                    Case "M&B:  Native 1.011  (default)"
                        Return 8
                    ' With no statement in this branch, control runs past End Select to End Get,
                    ' and the Get ends with the default Int32 value.
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every listed edition returns 8, matching Round1ToDefeatIntroField without referring to
        ''' it.
        ''' </summary>
        Public ReadOnly Property Round1ToDefeatIntro2Field() As Int32
            Get
                ' The labels are tried in the same top-to-bottom order as in the other properties.
                ' Since they are all distinct, their order does not change which value is
                ' returned.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Round1ToDefeatIntroField and this property both give 8 for every listed
                        ' edition. Changing one number leaves the other as it is.
                        Return 8
                    Case "WARBAND:  Native 1.134"
                        Return 8
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 8
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 8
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 8
                    Case "M&B:  Native 1.011  (default)"
                        Return 8
                    ' For an unlisted edition both round 1 Intro to-defeat properties return 0,
                    ' the same as every other property here.
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every listed edition returns 32. No other property in this structure uses this value,
        ''' and no edition here overrides it.
        ''' </summary>
        Public ReadOnly Property Round2RewardField() As Int32
            Get
                ' For Native 1.143 this property gives 32, while Round2RewardDisplayAfterWinField
                ' gives 20 for the same edition, a difference of 12.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Against round 1, the 32 here is 12 more than the 20 that
                        ' Round1RewardDisplayAfterWinField gives for this edition.
                        Return 32
                    Case "WARBAND:  Native 1.134"
                        Return 32
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 32
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 32
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 32
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 32
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 32
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 32
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 32
                    Case "M&B:  Native 1.011  (default)"
                        Return 32
                    ' An unmatched edition drops this property from 32 to 0, the largest fall of
                    ' any property in this structure.
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every listed edition returns 20.
        ''' </summary>
        Public ReadOnly Property Round2RewardDisplayAfterWinField() As Int32
            Get
                ' Round 2's After Win value of 20 equals round 1's After Win value for every
                ' listed edition. Reading either one under a known edition gives the same number.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 20
                    Case "WARBAND:  Native 1.134"
                        Return 20
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 20
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 20
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 20
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 20
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 20
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 20
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 20
                    Case "M&B:  Native 1.011  (default)"
                        Return 20
                    ' As above, an unlisted modType ends the Get with 0 rather than 20.
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every listed edition returns 20. For round 1 the Intro value is 12, so round 2's Intro
        ''' value is the larger of the two.
        ''' </summary>
        Public ReadOnly Property Round2RewardDisplayIntroField() As Int32
            Get
                ' Unlike round 1, where the Intro value (12) differs from After Win and Intro2 (20
                ' each), all three round 2 reward display properties return 20.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Traced for Native 1.143: round 1 Intro gives 12 and this gives 20, so
                        ' moving from round 1 to round 2 raises the Intro value by 8.
                        Return 20
                    Case "WARBAND:  Native 1.134"
                        Return 20
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 20
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 20
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 20
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 20
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 20
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 20
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 20
                    Case "M&B:  Native 1.011  (default)"
                        Return 20
                    ' An unknown edition gives 0 here too, so round 1 and round 2 Intro both read
                    ' 0 and the gap of 8 between them vanishes.
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every listed edition returns 20. All three round 2 display properties give the same
        ''' number for every listed edition.
        ''' </summary>
        Public ReadOnly Property Round2RewardDisplayIntro2Field() As Int32
            Get
                ' The same thirteen labels are matched here in the same order, so an edition
                ' string recognised by any one property here is recognised by this one too.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Among the round 2 reward display properties this value matches the other
                        ' two, so for Native 1.143 all three read 20.
                        Return 20
                    Case "WARBAND:  Native 1.134"
                        Return 20
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 20
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 20
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 20
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 20
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 20
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 20
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 20
                    Case "M&B:  Native 1.011  (default)"
                        Return 20
                    ' This is the last property in the structure, and an unmatched edition here
                    ' also ends the Get with 0.
                    Case Else

                End Select
            End Get
        End Property
    End Structure

#End Region

End Class
End Namespace
