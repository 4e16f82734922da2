Namespace MB_test
Partial Public Class Tweak

#Region "Quests"



    'Honor - Duel_Success_reward.
    Partial Public Structure _HonorQuests
        ''' <summary>
        ''' Every label listed in this getter returns &amp;HF (15), the Native labels and the mods
        ''' alike, so the result only shows whether frmMain.modType matched one of the thirteen
        ''' strings. A modType that is not listed, or is Nothing, falls through to Case Else and
        ''' yields 0. The structure holds no state for this: the getter works out the answer from
        ''' the form's value each time it is read.
        ''' </summary>
        ReadOnly Property DuelSuccessRewardField() As Integer

            Get
                ' The selector is read from frmMain.modType on every access and nothing is cached
                ' in the structure. If the user picks a different mod on the form, the next read
                ' of this property already reflects it, and no refresh call is needed. Each
                ' property below repeats this pattern with its own list of labels, so a new mod
                ' label must be added to every Select Case where it should get a value other than
                ' 0.
                Select Case frmMain.modType
                    ' Case Is = compares the whole string for equality, so the label has to match
                    ' the text in modType exactly. That includes the two spaces after the colon
                    ' and the two spaces before "(default)". A label that differs only in spacing
                    ' or punctuation is treated as an unknown mod and returns 0.
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return &HF
                    Case Is = "WARBAND:  Native 1.134"
                        Return &HF
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return &HF
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return &HF
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return &HF
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return &HF
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return &HF
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return &HF
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return &HF
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return &HF
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &HF
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &HF
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return &HF
                    ' 0 is the fallback for any label that is not listed. Some properties below
                    ' also return 0 on purpose for the M&B label, so a 0 result alone does not
                    ' tell a caller whether the mod was recognised.
                    Case Else
                        Return 0
                End Select
            End Get
        End Property
        'Honor - Hunt_down_the_fugitive.
        ReadOnly Property HuntDownFugitiveField() As Integer

            Get
                ' Twelve of the thirteen labels return &H10 (16). Only the M&B Native 1.011 label
                ' returns a different number, so this is the first property in the group where the
                ' result depends on which recognised mod is selected and not just on whether one
                ' is.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return &H10
                    Case Is = "WARBAND:  Native 1.134"
                        Return &H10
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return &H10
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return &H10
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return &H10
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return &H10
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return &H10
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return &H10
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return &H10
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return &H10
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &H10
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &H10
                    ' This is the one branch that differs here: M&B Native 1.011 returns &H18 (24)
                    ' instead of 16. For example, switching modType from "WARBAND:  Native 1.143
                    ' (default)" to this label changes the result from 16 to 24.
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return &H18
                    ' An unlisted label gives 0 here too, which is different from both 16 and 24.
                    Case Else
                        Return 0
                End Select
            End Get
        End Property
        'Honor - Incriminate - Refuse_This_Sacrifice_1_(zendar,_zendar_save_point).
        ReadOnly Property IncriminateRefuseSacrifice1Field() As Integer

            Get
                ' All thirteen labels return &H1E (30), M&B included, so only an unrecognised
                ' label gives a different result (0).
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return &H1E
                    Case Is = "WARBAND:  Native 1.134"
                        Return &H1E
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return &H1E
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return &H1E
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return &H1E
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return &H1E
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return &H1E
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return &H1E
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return &H1E
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return &H1E
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &H1E
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &H1E
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return &H1E
                    ' Falls back to 0 like the other getters; there is no error or message for an
                    ' unknown mod.
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        'Honor - Incriminate - Refuse_This_Sacrifice_2_(zendar).
        ReadOnly Property IncriminateRefuseSacrifice2Field() As Integer

            Get
                ' All thirteen labels return &H23 (35). This is 5 more than the value from
                ' IncriminateRefuseSacrifice1Field for every recognised label, because both
                ' properties are constant across their lists.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return &H23
                    Case Is = "WARBAND:  Native 1.134"
                        Return &H23
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return &H23
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return &H23
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return &H23
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return &H23
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return &H23
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return &H23
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return &H23
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return &H23
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &H23
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &H23
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return &H23
                    ' An unknown label gives 0, so the 5-apart relation with the previous property
                    ' holds only for recognised labels.
                    Case Else
                        Return 0
                End Select
            End Get
        End Property
        'Honor - Incriminate - Reject.
        ReadOnly Property IncriminateRejectField() As Integer

            Get
                ' All thirteen labels return &H10 (16). This is the same number
                ' HuntDownFugitiveField gives for the Warband and WF&S labels, but unlike that
                ' property it does not change for the M&B label.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return &H10
                    Case Is = "WARBAND:  Native 1.134"
                        Return &H10
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return &H10
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return &H10
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return &H10
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return &H10
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return &H10
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return &H10
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return &H10
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return &H10
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &H10
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &H10
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return &H10
                    ' An unrecognised modType returns 0.
                    Case Else
                        Return 0
                End Select
            End Get
        End Property
        'Honor - Incriminate - Success.
        ReadOnly Property IncriminateSuccessField() As Integer

            Get
                ' All thirteen labels return &H2C (44); the result depends only on whether modType
                ' is recognised.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return &H2C
                    Case Is = "WARBAND:  Native 1.134"
                        Return &H2C
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return &H2C
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return &H2C
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return &H2C
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return &H2C
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return &H2C
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return &H2C
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return &H2C
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return &H2C
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &H2C
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &H2C
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return &H2C
                    ' An unrecognised modType returns 0.
                    Case Else
                        Return 0
                End Select
            End Get
        End Property
        'Honor - Intrigue - Accept_Blame.
        ReadOnly Property IntrigueAcceptBlameField() As Integer

            Get
                ' The twelve Warband and WF&S labels return &HB (11); the M&B label is handled
                ' separately below.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return &HB
                    Case Is = "WARBAND:  Native 1.134"
                        Return &HB
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return &HB
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return &HB
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return &HB
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return &HB
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return &HB
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return &HB
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return &HB
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return &HB
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &HB
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &HB
                    ' M&B Native 1.011 returns 0, the same value as Case Else, so for this
                    ' property a caller cannot tell the M&B label apart from an unknown one by the
                    ' result alone.
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return 0
                    ' Falls back to 0 for any unlisted label.
                    Case Else
                        Return 0
                End Select
            End Get
        End Property
        'Honor - Intrigue - Deflect_Blame.
        ReadOnly Property IntrigueDeflectBlameField() As Integer

            Get
                ' The twelve Warband and WF&S labels return &H2E (46), while M&B Native 1.011
                ' returns 0, following the same split as IntrigueAcceptBlameField.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return &H2E
                    Case Is = "WARBAND:  Native 1.134"
                        Return &H2E
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return &H2E
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return &H2E
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return &H2E
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return &H2E
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return &H2E
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return &H2E
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return &H2E
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return &H2E
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &H2E
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &H2E
                    ' Explicit 0 for M&B, matching what Case Else would return anyway.
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return 0
                    Case Else
                        Return 0
                End Select
            End Get
        End Property
        'Honor - Join_Faction
        ReadOnly Property JoinFactionField() As Integer

            Get
                ' This is the only property in the structure whose value differs between Warband
                ' mods. Ten labels return &H291 (657); "1257 AD" and "Brytenwalda" each have their
                ' own number; M&B returns 0. A caller must therefore read it after modType is set
                ' to the exact mod in use, not just to any Warband label.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return &H291
                    Case Is = "WARBAND:  Native 1.134"
                        Return &H291
                    ' 1257 AD returns &H282 (642), which is 15 less than the &H291 (657) returned
                    ' by Native 1.143 and most other mods.
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return &H282
                    ' Brytenwalda returns &H29F (671), which is 14 more than the common 657 and 29
                    ' more than the 1257 AD value.
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return &H29F
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return &H291
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return &H291
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return &H291
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return &H291
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return &H291
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return &H291
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &H291
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &H291
                    ' M&B Native 1.011 returns 0, the same as an unrecognised label.
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return 0
                    Case Else
                        Return 0
                End Select
            End Get
        End Property
        'Honor - Make_Peace.
        ReadOnly Property MakePeaceField() As Integer

            Get
                ' All thirteen labels return &HB (11), including M&B. It shares the number 11 with
                ' IntrigueAcceptBlameField, but that property returns 0 for M&B while this one
                ' does not.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return &HB
                    Case Is = "WARBAND:  Native 1.134"
                        Return &HB
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return &HB
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return &HB
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return &HB
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return &HB
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return &HB
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return &HB
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return &HB
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return &HB
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &HB
                    Case Is = "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &HB
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return &HB
                    ' Falls back to 0 for any label not listed, as every getter in this structure
                    ' does.
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

    End Structure

    Partial Public Structure _RecruitPrisoners
        'Modifier
        Public Modifier As String
        'Your_Troops_Morale_Lost
        Public MoraleLost As String
        'Recruitment_Interval
        Public RecruitInterval As String

    End Structure

#End Region

End Class
End Namespace
