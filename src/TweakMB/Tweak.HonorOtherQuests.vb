Imports TweakMB.Converters
Imports TweakMB.Tweak.DialogFlags

Namespace TweakMB
Partial Public Class Tweak

#Region "honor user data"

#Region "read/write module data"

    Partial Public Structure _HonorOther
#Region "Item: Break Truce Field (tag: bo_break_truce)"
        ''' <summary>
        ''' Base Address: Resource_Brytenwalda.txt
        ''' <para>before entries:  dialog_state   start_attack_defend_response   party_template</para>
        ''' <para>line count starts at zero (0)</para>
        ''' </summary>
        Public ReadOnly Property BreakTruceField() As Integer
            Get
                ' The mod name is matched as a whole string, so the double spaces after the colon
                ' and the "(default)" suffix must match frmMain.modType exactly. A name with no
                ' Case here falls through to Integer's default, 0, and no exception is raised.
                Select Case frmMain.modType
                    ' Adding a mod means adding a Case to every property in this structure, each
                    ' with its own position, because no table is shared between them.
                    Case "WARBAND:  Native 1.143  (default)" : Return 105
                    Case "WARBAND:  Native 1.134" : Return 105
                    ' 1257 AD sits 4 lines earlier than the other Warband entries, at 101 against
                    ' 105. The same 4-line offset appears in Declare War (83 against 87), Ignore
                    ' Provocation (65 against 69) and Make Peace (119 against 123).
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 101
                    Case "WARBAND:  Brytenwalda 1.332" : Return 105
                    Case "WARBAND:  Brytenwalda 1.335" : Return 105
                    Case "WARBAND:  Brytenwalda 1.36" : Return 105
                    Case "WARBAND:  Custom Commander 1.326" : Return 105
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 105
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 105
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 105
                    Case "WF&S:  Native 1.143  (default)" : Return 105
                    Case "WF&S:  Native 1.138 - 1.139" : Return 105
                    ' -1 lies below the zero-based line count, so it gives no usable position for
                    ' M&B 1.011. The Break Truce, Declare War, Ignore Provocation and Make Peace
                    ' fields all use it for that edition.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
#End Region

#Region "Item: Confirm Ransom Demand (tag: bo_confirm_ransom_demand)"
        ''' <summary>
        ''' Base Address: Resource_Native.txt
        ''' <para>before entries:  dialog_state   start_attack_defend_response   party_template</para>
        ''' <para>line count starts at zero (0)</para>
        ''' </summary>
        Public ReadOnly Property ConfirmRansomDemandField() As Integer
            Get
                ' Every Warband and WF&S entry shares 16; only M&B 1.011 differs.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Brytenwalda 1.335" : Return 16
                    Case "WARBAND:  Brytenwalda 1.36" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 16
                    Case "WF&S:  Native 1.143  (default)" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139" : Return 16
                    ' Here M&B 1.011 returns 0, which is a real zero-based position, while four of
                    ' the other fields return -1 for that edition. An unmatched modType also
                    ' yields 0, so the returned value alone does not tell the two cases apart.
                    Case "M&B:  Native 1.011  (default)" : Return 0
                End Select
            End Get
        End Property
#End Region

#Region "Item: Declare War (tag: bo_declare_war)"
        ''' <summary>
        ''' Base Address: Resource_Native.txt
        ''' <para>before entries:  dialog_state   start_attack_defend_response   party_template</para>
        ''' <para>line count starts at zero (0)</para>
        ''' </summary>
        Public ReadOnly Property DeclareWarField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 87
                    Case "WARBAND:  Native 1.134" : Return 87
                    ' As in Break Truce, 1257 AD is 4 below the shared value: 87 - 4 = 83.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 83
                    Case "WARBAND:  Brytenwalda 1.332" : Return 87
                    Case "WARBAND:  Brytenwalda 1.335" : Return 87
                    Case "WARBAND:  Brytenwalda 1.36" : Return 87
                    Case "WARBAND:  Custom Commander 1.326" : Return 87
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 87
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 87
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 87
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 87
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 87
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 87
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 87
                    Case "WF&S:  Native 1.143  (default)" : Return 87
                    Case "WF&S:  Native 1.138 - 1.139" : Return 87
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
#End Region

#Region "Item: Ignore Provocation (tag: bo_ignore_provocation)"
        ''' <summary>
        ''' Base Address: Resource_Native.txt
        ''' <para>before entries:  dialog_state   start_attack_defend_response   party_template</para>
        ''' <para>line count starts at zero (0)</para>
        ''' </summary>
        Public ReadOnly Property IgnoreProvocationField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 69
                    Case "WARBAND:  Native 1.134" : Return 69
                    ' 69 - 4 = 65 for 1257 AD, the same 4-line offset as the other fields.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 65
                    Case "WARBAND:  Brytenwalda 1.332" : Return 69
                    Case "WARBAND:  Brytenwalda 1.335" : Return 69
                    Case "WARBAND:  Brytenwalda 1.36" : Return 69
                    Case "WARBAND:  Custom Commander 1.326" : Return 69
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 69
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 69
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 69
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 69
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 69
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 69
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 69
                    Case "WF&S:  Native 1.143  (default)" : Return 69
                    Case "WF&S:  Native 1.138 - 1.139" : Return 69
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
#End Region

#Region "Item: Make Peace (tag: bo_make_peace)"
        ''' <summary>
        ''' Base Address: Resource_Native.txt
        ''' <para>before entries:  dialog_state   start_attack_defend_response   party_template</para>
        ''' <para>line count starts at zero (0)</para>
        ''' </summary>
        Public ReadOnly Property MakePeaceField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 123
                    Case "WARBAND:  Native 1.134" : Return 123
                    ' 123 - 4 = 119 for 1257 AD, keeping the 4-line offset.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 119
                    Case "WARBAND:  Brytenwalda 1.332" : Return 123
                    Case "WARBAND:  Brytenwalda 1.335" : Return 123
                    Case "WARBAND:  Brytenwalda 1.36" : Return 123
                    Case "WARBAND:  Custom Commander 1.326" : Return 123
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 123
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 123
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 123
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 123
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 123
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 123
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 123
                    Case "WF&S:  Native 1.143  (default)" : Return 123
                    Case "WF&S:  Native 1.138 - 1.139" : Return 123
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
#End Region

#Region "Item: Reject Ransom (tag: bo_reject_ransom)"
        ''' <summary>
        ''' Base Address: Resource_Native.txt
        ''' <para>before entries:  dialog_state   start_attack_defend_response   party_template</para>
        ''' <para>line count starts at zero (0)</para>
        ''' </summary>
        Public ReadOnly Property RejectRansomField() As Integer
            Get
                ' This field does not follow the 4-line offset. Its values fall into three groups:
                ' 66 for Warband Native 1.143 only; 47 for 1257 AD, Brytenwalda, Diplomacy and
                ' Floris; and 33 for the rest, including both WF&S entries and M&B 1.011.
                Select Case frmMain.modType
                    ' Warband Native 1.143 is the only entry at 66, while WF&S Native 1.143 uses
                    ' 33, so the two "(default)" names need separate values here.
                    Case "WARBAND:  Native 1.143  (default)" : Return 66
                    ' Warband Native 1.134 matches WF&S and M&B at 33, not Warband Native 1.143 at
                    ' 66.
                    Case "WARBAND:  Native 1.134" : Return 33
                    ' 1257 AD shares 47 with Brytenwalda, Diplomacy and Floris in this field,
                    ' unlike the 4-line offset it has in the others.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 47
                    Case "WARBAND:  Brytenwalda 1.332" : Return 47
                    Case "WARBAND:  Brytenwalda 1.335" : Return 47
                    Case "WARBAND:  Brytenwalda 1.36" : Return 47
                    Case "WARBAND:  Custom Commander 1.326" : Return 33
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 47
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 47
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 47
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 33
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 33
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 33
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 33
                    Case "WF&S:  Native 1.143  (default)" : Return 33
                    Case "WF&S:  Native 1.138 - 1.139" : Return 33
                    Case "M&B:  Native 1.011  (default)" : Return 33
                End Select
            End Get
        End Property
#End Region

#Region "Item: Select Noble Background (tag: bo_select_noble_background)"
        ''' <summary>
        ''' Base Address: Resource_Native.txt
        ''' <para>before entries:  dialog_state   start_attack_defend_response   party_template</para>
        ''' <para>line count starts at zero (0)</para>
        ''' </summary>
        Public ReadOnly Property SelectNobleBackgroundField() As Integer
            Get
                ' Here 1257 AD matches the shared 136. Custom Commander and both Floris entries
                ' use 133, and all four Prophesy of Pendor entries use 159.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 136
                    Case "WARBAND:  Native 1.134" : Return 136
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 136
                    Case "WARBAND:  Brytenwalda 1.332" : Return 136
                    Case "WARBAND:  Brytenwalda 1.335" : Return 136
                    Case "WARBAND:  Brytenwalda 1.36" : Return 136
                    ' 133 is 3 below the shared 136, and Custom Commander is the only mod in this
                    ' field whose value differs from Diplomacy's.
                    Case "WARBAND:  Custom Commander 1.326" : Return 133
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 136
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 133
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 133
                    ' 159 is 23 above the shared 136, the largest spread among these fields.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 159
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 159
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 159
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 159
                    Case "WF&S:  Native 1.143  (default)" : Return 136
                    Case "WF&S:  Native 1.138 - 1.139" : Return 136
                    ' Unlike the war and peace fields, M&B 1.011 gets a real position here, the
                    ' same 136 as the Warband and WF&S Native entries.
                    Case "M&B:  Native 1.011  (default)" : Return 136
                End Select
            End Get
        End Property
#End Region

    End Structure

    Partial Public Structure _HonorQuests
        '0.95pre10 Floris version (could be used for all older versions):
        '"I challenge you to a duel to the death."      (Read Only)
        Public CauseProvocation As String
        '0.95pre10 Floris version:
        '"Bandits are harassing my party, lead them away from us."      (Read Only)
        Public DefeatBandits1 As String
        '0.95pre10 Floris version:
        '"Bandits are harassing my party, beat them and lead them away from us."      (Read Only)
        Public DefeatBandits2 As String
        '0.95pre10 Floris version:
        '"You have proved unworthy of the cause."      (Read Only)
        Public DuelFailed As String
        '0.95pre10 Floris version:
        '"You have won the duel but have not yet received your token of victory."      (Read Only)
        Public DuelSuccessNoReward As String
        '0.95pre10 Floris version:
        '"You have proved your worth in combat and you have been victorious in this challenge. Take this token of victory given to you."      (Read Only)
        Public DuelSuccessReward As String
        '0.95pre10 Floris version:
        '"Someone you know has committed a terrible crime in our village. We want the culprit delivered to us for justice."      (Read Only)
        Public HuntDownFugitive As String
        '"The good name of an honest elder has been tarnished with false accusations. We need an experienced warrior of your renown to help us trap the real traitors of the village.", "I won't sacrifice an elder for such deceiptful tactics. Perhaps another villager could help you.", "How dare you make such a dishonorable request. My duty is to help good people in their troubles, not this."      (Read Only)
        Public IncriminateRefuseSacrifice1 As String
        '"The good name of an honest elder has been tarnished with false accusations. We needed an experienced warrior of your renown to help us trap the real traitors of the village.", "I won't sacrifice an elder for such deceiptful tactics. Perhaps another villager could help you.", "How dare you make such a dishonorable request. My duty is to help good people in their troubles, not this."      (Read Only)
        Public IncriminateRefuseSacrifice2 As String
        '"The good name of an honest elder has been tarnished with false accusations. We need an experienced warrior of your renown to help us trap the real traitors of the village.", "I couldn't do it.", "Well, then help us track down the renegade faster through your renown."      (Read Only)
        Public IncriminateReject As String
        '"The good name of an honest elder has been tarnished with false accusations. We need an experienced warrior of your renown to help us trap the real traitors of the village.", "I accept this sacrifice to defend the good name of the honest elder.", "Don't worry about a thing. You'll receive your payment soon."      (Read Only)
        Public IncriminateSuccess As String
        '"I'm afraid I can not let this injustice pass unpunished.", "Go with Win on my head then.", "I have the last say in my land and my judgement is this: house arrest for Win. Be grateful for my kindness and compassion."      (Read Only)
        Public IntrigueAcceptBlame As String
        '"I'm afraid I can not let this injustice pass unpunished.", "No, punish Win instead."      (Read Only)
        Public IntrigueDeflectBlame As String
        '0.95pre10 Floris version (could be used for all older versions):
        '"I have been looking into the possibility of joining the faction. Could you introduce me to your lord so that I can speak with him about it?"      (Read Only)
        Public JoinFaction As String
        '0.95pre10 Floris version:
        '"Let's end this conflict and discuss a peaceful settlement with your faction."      (Read Only)
        Public MakePeace As String
    End Structure

#End Region

#End Region

End Class
End Namespace
