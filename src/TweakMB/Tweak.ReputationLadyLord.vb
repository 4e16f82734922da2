' Exposes fixed integer values for named reputation outcomes, chosen by the mod name currently
' held in frmMain.modType. Each read-only property matches that name against the same list of
' supported mod strings and returns its own constant when it matches; any other name falls through
' to the property's zero default. The properties keep no state between calls and read the shared
' mod name on every access, so a result follows whatever frmMain.modType holds at that moment.
' _ReputationLord also carries public String fields beside its lookup properties.
Namespace TweakMB
Partial Public Class Tweak


    Partial Public Structure _ReputationLady
        ''' <summary>
        ''' Returns 38 for every listed mod string and 0 for any other, including an unset or
        ''' misspelled mod name.
        ''' </summary>
        Public ReadOnly Property RescueLordSuccess_2Field() As Integer
            Get
                ' An Integer local starts at 0, and that default is the result whenever no Case
                ' assigns it.
                Dim num As Integer
                ' Each comparison is an exact string match under the project's Option Compare
                ' setting, so spacing counts: "WARBAND:  Native 1.134" with two spaces after the
                ' colon matches, but the same text with one space does not.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", _
                    "WARBAND:  Native 1.134", _
                    "WARBAND:  1257 AD 0.95pre10", _
                     "WARBAND:  Brytenwalda 1.332", _
                     "WARBAND:  Brytenwalda 1.335", _
                    "WARBAND:  Brytenwalda 1.36", _
                    "WARBAND:  Custom Commander 1.326", _
                    "WARBAND:  Diplomacy 3.3.2", _
                    "WARBAND:  Floris Mod Pack 2.30", _
                    "WARBAND:  Floris Mod Pack 2.40", _
                    "WARBAND:  Prophesy of Pendor 3.204", _
                     "WARBAND:  Prophesy of Pendor 3.205", _
                    "WARBAND:  Prophesy of Pendor 3.3 - 3.301", _
                     "WARBAND:  Prophesy of Pendor 3.41", _
                    "WF&S:  Native 1.143  (default)", _
                    "WF&S:  Native 1.138 - 1.139", _
                     "M&B:  Native 1.011  (default)"    'set for clean install
                        ' Worked example: with frmMain.modType set to "WF&S:  Native 1.138 -
                        ' 1.139", this line runs and the getter returns 38.
                        num = 38

                    ' The Case Else branch is empty, so num keeps its default of 0 and unmatched
                    ' names yield 0 rather than an error.
                    Case Else
                End Select
                ' The result is worked out again on every read, so it changes right away if
                ' frmMain.modType changes between calls.
                Return num
            End Get
        End Property

        ''' <summary>
        ''' Uses the same mod list as the other properties and returns 28 on a match, otherwise 0.
        ''' </summary>
        Public ReadOnly Property DuelAcceptField() As Integer
            Get
                Dim num As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", _
                    "WARBAND:  Native 1.134", _
                    "WARBAND:  1257 AD 0.95pre10", _
                     "WARBAND:  Brytenwalda 1.332", _
                     "WARBAND:  Brytenwalda 1.335", _
                    "WARBAND:  Brytenwalda 1.36", _
                   "WARBAND:  Custom Commander 1.326", _
                    "WARBAND:  Diplomacy 3.3.2", _
                    "WARBAND:  Floris Mod Pack 2.30", _
                    "WARBAND:  Floris Mod Pack 2.40", _
                    "WARBAND:  Prophesy of Pendor 3.204", _
                     "WARBAND:  Prophesy of Pendor 3.205", _
                    "WARBAND:  Prophesy of Pendor 3.3 - 3.301", _
                     "WARBAND:  Prophesy of Pendor 3.41", _
                    "WF&S:  Native 1.143  (default)", _
                    "WF&S:  Native 1.138 - 1.139", _
                     "M&B:  Native 1.011  (default)"    'set for clean install
                        ' All seventeen listed strings share this single value; giving one mod a
                        ' different number would require its own Case branch.
                        num = 28

                    Case Else
                End Select
                Return num
            End Get
        End Property
        ''' <summary>
        ''' Returns 17 for any listed mod name and 0 for anything else.
        ''' </summary>
        Public ReadOnly Property DuelRejectField() As Integer
            Get
                Dim num As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", _
                    "WARBAND:  Native 1.134", _
                    "WARBAND:  1257 AD 0.95pre10", _
                     "WARBAND:  Brytenwalda 1.332", _
                     "WARBAND:  Brytenwalda 1.335", _
                    "WARBAND:  Brytenwalda 1.36", _
                    "WARBAND:  Custom Commander 1.326", _
                    "WARBAND:  Diplomacy 3.3.2", _
                    "WARBAND:  Floris Mod Pack 2.30", _
                    "WARBAND:  Floris Mod Pack 2.40", _
                    "WARBAND:  Prophesy of Pendor 3.204", _
                     "WARBAND:  Prophesy of Pendor 3.205", _
                    "WARBAND:  Prophesy of Pendor 3.3 - 3.301", _
                     "WARBAND:  Prophesy of Pendor 3.41", _
                    "WF&S:  Native 1.143  (default)", _
                    "WF&S:  Native 1.138 - 1.139", _
                     "M&B:  Native 1.011  (default)"    'set for clean install
                        ' Worked example: "M&B:  Native 1.011  (default)" matches the last entry
                        ' in the list, so this getter returns 17.
                        num = 17

                    Case Else
                End Select
                Return num
            End Get
        End Property
        ''' <summary>
        ''' Returns 12 for a matching mod name and 0 otherwise; the value is the same as
        ''' DuelFailedField for every listed mod.
        ''' </summary>
        Public ReadOnly Property DuelSuccessField() As Integer
            Get
                Dim num As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", _
                    "WARBAND:  Native 1.134", _
                    "WARBAND:  1257 AD 0.95pre10", _
                     "WARBAND:  Brytenwalda 1.332", _
                     "WARBAND:  Brytenwalda 1.335", _
                    "WARBAND:  Brytenwalda 1.36", _
                    "WARBAND:  Custom Commander 1.326", _
                    "WARBAND:  Diplomacy 3.3.2", _
                    "WARBAND:  Floris Mod Pack 2.30", _
                    "WARBAND:  Floris Mod Pack 2.40", _
                    "WARBAND:  Prophesy of Pendor 3.204", _
                     "WARBAND:  Prophesy of Pendor 3.205", _
                    "WARBAND:  Prophesy of Pendor 3.3 - 3.301", _
                     "WARBAND:  Prophesy of Pendor 3.41", _
                    "WF&S:  Native 1.143  (default)", _
                    "WF&S:  Native 1.138 - 1.139", _
                     "M&B:  Native 1.011  (default)"    'set for clean install
                        ' Because DuelSuccessField and DuelFailedField both return 12 for the same
                        ' names, a caller cannot tell them apart by their returned value alone.
                        num = 12

                    Case Else
                End Select
                Return num
            End Get
        End Property

        ''' <summary>
        ''' Follows the same match-or-zero rule with a constant of 12, and its mod list must be kept
        ''' in step with the other properties.
        ''' </summary>
        Public ReadOnly Property DuelFailedField() As Integer
            Get
                Dim num As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", _
                    "WARBAND:  Native 1.134", _
                     "WARBAND:  1257 AD 0.95pre10", _
                     "WARBAND:  Brytenwalda 1.332", _
                     "WARBAND:  Brytenwalda 1.335", _
                    "WARBAND:  Brytenwalda 1.36", _
                    "WARBAND:  Custom Commander 1.326", _
                    "WARBAND:  Diplomacy 3.3.2", _
                    "WARBAND:  Floris Mod Pack 2.30", _
                    "WARBAND:  Floris Mod Pack 2.40", _
                    "WARBAND:  Prophesy of Pendor 3.204", _
                     "WARBAND:  Prophesy of Pendor 3.205", _
                    "WARBAND:  Prophesy of Pendor 3.3 - 3.301", _
                     "WARBAND:  Prophesy of Pendor 3.41", _
                    "WF&S:  Native 1.143  (default)", _
                    "WF&S:  Native 1.138 - 1.139", _
                     "M&B:  Native 1.011  (default)"    'set for clean install
                        ' Worked example: "WARBAND:  Diplomacy 3.3.2" returns 12 here, while
                        ' "WARBAND:  Diplomacy 3.3.1" is not listed and returns 0.
                        num = 12

                    Case Else
                End Select
                Return num
            End Get
        End Property


    End Structure

    Partial Public Structure _ReputationLord
        ''' <summary>
        ''' Like every String field in this structure, it holds Nothing until it is assigned,
        ''' because structure fields start at their type's default value.
        ''' </summary>
        Public RaidCaravanAccept As String
        Public RaidCaravanSuccess As String
        Public RaidCaravanFailed As String
        Public MeetSpyAccept As String
        Public MeetSpySuccess As String
        Public IncriminateCommanderAccept As String
        Public IncriminateCommanderReject As String
        Public IncriminateCommanderSuccess As String
        Public IncriminateCommanderFailed As String
        Public DealWithBanditsAccept As String
        Public DealWithBanditsSuccess As String
        Public DealWithBanditsFailed As String
        Public FollowSpyAccept As String
        Public FollowSpyCaptureSpy As String
        Public FollowSpyCaptureFacilitator As String
        Public FollowSpyCaptureBoth As String
        Public FollowSpyCaptureNeither As String
        ''' <summary>
        ''' Fields in a structure are copied along with the value, so a change made to a copy does
        ''' not reach the original.
        ''' </summary>
        Public SerfsSuccess As String
        Public SerfsFailed As String
        Public SerfsLetGo As String
        Public CollectDebtAccept As String
        Public CollectDebtSuccess As String
        Public KillMerchantSuccess As String
        Public KillMerchantLetGo As String
        Public DeliverMessageAccept As String
        Public DeliverMessageReject As String
        Public DeliverMessageFriendSuccess As String
        Public DeliverMessageEnemySuccess As String
        Public KillFugitiveAccept As String
        Public KillFugitiveSuccessReward As String
        Public KillFugitiveSuccessNoReward As String
        Public KillFugitiveFailed As String
        Public AskForPardonAccept As String
        Public AskForPardonReject As String
        Public CaptureLordAccept As String
        Public CaptureLordSuccess As String
        Public TrainTroopsAccept As String
        Public TrainTroopsSuccess As String
        Public CollectTaxesAccept As String
        Public CollectTaxesSuccess As String
        Public CollectTaxesFailed As String
        Public JoinClaimant As String
        Public LendCompanion As String
        Public ReportForCampaign As String
        Public BringCattleAccept As String
        Public BringCattleSuccess As String
        Public ScoutAccept As String
        Public ScoutSuccess As String
        Public BattleAvoid As String
        Public BattleSurrenderOrDie As String
        Public BattleCallOffAttack As String
        Public BattleAttackFriend As String
        ''' <summary>
        ''' These public fields are separate from the lookup properties below, and none of the
        ''' properties shown here reads or writes them.
        ''' </summary>
        Public RescueLordPrisoner As String
        Public RescueLordFree As String
        Public CaptureLordPrisoner As String
        Public CaptureLordFree As String

        ''' <summary>
        ''' Returns 31 when frmMain.modType exactly matches one of the listed mod strings, and 0
        ''' otherwise.
        ''' </summary>
        Public ReadOnly Property RaidCaravanSuccessField() As Integer
            Get
                Dim num As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", _
                    "WARBAND:  Native 1.134", _
                    "WARBAND:  1257 AD 0.95pre10", _
                     "WARBAND:  Brytenwalda 1.332", _
                     "WARBAND:  Brytenwalda 1.335", _
                    "WARBAND:  Brytenwalda 1.36", _
                   "WARBAND:  Custom Commander 1.326", _
                    "WARBAND:  Diplomacy 3.3.2", _
                    "WARBAND:  Floris Mod Pack 2.30", _
                    "WARBAND:  Floris Mod Pack 2.40", _
                    "WARBAND:  Prophesy of Pendor 3.204", _
                     "WARBAND:  Prophesy of Pendor 3.205", _
                    "WARBAND:  Prophesy of Pendor 3.3 - 3.301", _
                     "WARBAND:  Prophesy of Pendor 3.41", _
                    "WF&S:  Native 1.143  (default)", _
                    "WF&S:  Native 1.138 - 1.139", _
                     "M&B:  Native 1.011  (default)"    'set for clean install
                        ' Worked example: "WARBAND:  Floris Mod Pack 2.40" matches, so the getter
                        ' returns 31.
                        num = 31

                    Case Else
                End Select
                Return num
            End Get
        End Property

        
        ''' <summary>
        ''' Returns 73 for a listed mod name and 0 for any name outside the list.
        ''' </summary>
        Public ReadOnly Property MeetSpyAcceptField() As Integer
            Get
                Dim num As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", _
                    "WARBAND:  Native 1.134", _
                    "WARBAND:  1257 AD 0.95pre10", _
                     "WARBAND:  Brytenwalda 1.332", _
                     "WARBAND:  Brytenwalda 1.335", _
                    "WARBAND:  Brytenwalda 1.36", _
                    "WARBAND:  Custom Commander 1.326", _
                    "WARBAND:  Diplomacy 3.3.2", _
                    "WARBAND:  Floris Mod Pack 2.30", _
                    "WARBAND:  Floris Mod Pack 2.40", _
                    "WARBAND:  Prophesy of Pendor 3.204", _
                     "WARBAND:  Prophesy of Pendor 3.205", _
                    "WARBAND:  Prophesy of Pendor 3.3 - 3.301", _
                     "WARBAND:  Prophesy of Pendor 3.41", _
                    "WF&S:  Native 1.143  (default)", _
                    "WF&S:  Native 1.138 - 1.139", _
                     "M&B:  Native 1.011  (default)"    'set for clean install
                        ' Adding support for a new mod means adding its exact modType string to
                        ' this list and to every other list in this file, or it will get 0 from
                        ' the properties that were not updated.
                        num = 73

                    Case Else
                End Select
                ' A 0 result means either that no Case matched or, if a Case ever assigns 0, that
                ' zero is the real value, so callers cannot tell these apart from the number
                ' alone.
                Return num
            End Get
        End Property

    End Structure

End Class
End Namespace
