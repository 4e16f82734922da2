' Maps the current mod selection, read from frmMain.modType, to fixed integers for three groups of
' values: party morale, tournament renown, and village improvement build times. Each getter
' compares that text against a list of full mod labels and returns the number listed for the first
' label that matches. Each label must match exactly, including the double spaces inside it. A
' label that is not listed falls to Case Else, which has no Return, so the Integer property yields
' 0. Nothing is cached, so a change to modType shows up on the next read.
Namespace TweakMB
Partial Public Class Tweak

#Region "Native:  Module 'Parties'"

    Partial Public Structure _PartyMorale
        ''' <summary>
        ''' Matching labels that share a base game often return the same number; for example, every
        ''' Native and Diplomacy entry returns 135. The last label returns 847, far above the other
        ''' entries, so an edit to one row cannot be copied to the others without checking.
        ''' </summary>
        Public ReadOnly Property DisableCompanionInteractionField() As Integer
            Get
                ' The Select evaluates the label once, and the first Case whose text matches wins,
                ' so two identical labels would leave the second unreachable.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 135
                    Case "WARBAND:  Native 1.134" : Return 135
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 170
                    Case "WARBAND:  Brytenwalda 1.332" : Return 419
                    Case "WARBAND:  Brytenwalda 1.335" : Return 419
                    Case "WARBAND:  Brytenwalda 1.36" : Return 419
                    Case "WARBAND:  Custom Commander 1.326" : Return 283
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 135
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 287
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 347
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 165
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 165
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 165
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 165
                    Case "WF&S:  Native 1.143  (default)" : Return 135
                    Case "WF&S:  Native 1.138 - 1.139" : Return 135
                    Case "M&B:  Native 1.011  (default)" : Return 847
                    ' An empty Case Else leaves the getter without a Return, so an unknown or
                    ' empty modType gives 0 rather than an error; callers cannot tell that apart
                    ' from a real 0.
                    Case Else
                End Select
            End Get
        End Property
    End Structure

    ''' <summary>
    ''' Each public String field sits beside a read-only Integer property named after it plus
    ''' "Field". The getter reads only modType, never the string, and nothing here assigns the
    ''' string.
    ''' </summary>
    Public Structure _TournamentRenown
        Public RenownForWin As String
        Public ReadOnly Property RenownForWinField() As Integer
            Get
                ' Every entry returns 14 except the two later entries in the third WARBAND group,
                ' which return 38.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 14
                    Case "WARBAND:  Native 1.134" : Return 14
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 14
                    Case "WARBAND:  Brytenwalda 1.332" : Return 14
                    Case "WARBAND:  Brytenwalda 1.335" : Return 38
                    Case "WARBAND:  Brytenwalda 1.36" : Return 38
                    Case "WARBAND:  Custom Commander 1.326" : Return 14
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 14
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 14
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 14
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 14
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 14
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 14
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 14
                    Case "WF&S:  Native 1.143  (default)" : Return 14
                    Case "WF&S:  Native 1.138 - 1.139" : Return 14
                    Case "M&B:  Native 1.011  (default)" : Return 14
                    Case Else
                End Select
            End Get
        End Property
        Public RelationGainedWithTown As String
        ''' <summary>
        ''' For example, with modType set to the third entry of that same group, this returns 156,
        ''' while its two siblings return 131 and 161.
        ''' </summary>
        Public ReadOnly Property RelationGainedWithTownField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 19
                    Case "WARBAND:  Native 1.134" : Return 19
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 19
                    Case "WARBAND:  Brytenwalda 1.332" : Return 131
                    Case "WARBAND:  Brytenwalda 1.335" : Return 161
                    Case "WARBAND:  Brytenwalda 1.36" : Return 156
                    Case "WARBAND:  Custom Commander 1.326" : Return 19
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 19
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 19
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 19
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 19
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 19
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 19
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 19
                    Case "WF&S:  Native 1.143  (default)" : Return 19
                    Case "WF&S:  Native 1.138 - 1.139" : Return 19
                    Case "M&B:  Native 1.011  (default)" : Return 19
                    Case Else
                End Select
            End Get
        End Property
        Public XPGained As String
        ''' <summary>
        ''' For most entries this value is exactly 7 above RelationGainedWithTownField: 26 against
        ''' 19, and 138, 168 and 163 against 131, 161 and 156. The four labels starting "WARBAND:
        ''' Prophesy" break that gap, returning 55 or 59 against 19.
        ''' </summary>
        Public ReadOnly Property XPGainedField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 26
                    Case "WARBAND:  Native 1.134" : Return 26
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 26
                    Case "WARBAND:  Brytenwalda 1.332" : Return 138
                    Case "WARBAND:  Brytenwalda 1.335" : Return 168
                    Case "WARBAND:  Brytenwalda 1.36" : Return 163
                    Case "WARBAND:  Custom Commander 1.326" : Return 26
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 26
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 26
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 26
                    ' The first three of these labels share 55, and the fourth returns 59, so they
                    ' are not interchangeable.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 59
                    Case "WF&S:  Native 1.143  (default)" : Return 26
                    Case "WF&S:  Native 1.138 - 1.139" : Return 26
                    Case "M&B:  Native 1.011  (default)" : Return 26
                    Case Else
                End Select
            End Get
        End Property
    End Structure

    Partial Public Structure _VillageImprovementBuildTimes
        Public Divider As String
        ''' <summary>
        ''' These three getters in the build-time group move together. Each returns its base number
        ''' for every label except the four "WARBAND:  Prophesy" ones, and those four return exactly
        ''' 34 more: 55 becomes 89 here, 59 becomes 93 in DaysToAddField, and 41 becomes 75 in
        ''' EngiNumToSubtractFromField.
        ''' </summary>
        Public ReadOnly Property DividerField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 55
                    Case "WARBAND:  Native 1.134" : Return 55
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 55
                    Case "WARBAND:  Brytenwalda 1.332" : Return 55
                    Case "WARBAND:  Brytenwalda 1.335" : Return 55
                    Case "WARBAND:  Brytenwalda 1.36" : Return 55
                    Case "WARBAND:  Custom Commander 1.326" : Return 55
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 55
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 55
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 89
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 89
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 89
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 89
                    Case "WF&S:  Native 1.143  (default)" : Return 55
                    Case "WF&S:  Native 1.138 - 1.139" : Return 55
                    Case "M&B:  Native 1.011  (default)" : Return 55
                    Case Else
                End Select
            End Get
        End Property
        Public DaysToAdd As String
        ''' <summary>
        ''' This value is always 4 above DividerField for the same label: 59 against 55, or 93
        ''' against 89.
        ''' </summary>
        Public ReadOnly Property DaysToAddField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 59
                    Case "WARBAND:  Native 1.134" : Return 59
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 59
                    Case "WARBAND:  Brytenwalda 1.332" : Return 59
                    Case "WARBAND:  Brytenwalda 1.335" : Return 59
                    Case "WARBAND:  Brytenwalda 1.36" : Return 59
                    Case "WARBAND:  Custom Commander 1.326" : Return 59
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 59
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 59
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 59
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 93
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 93
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 93
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 93
                    Case "WF&S:  Native 1.143  (default)" : Return 59
                    Case "WF&S:  Native 1.138 - 1.139" : Return 59
                    Case "M&B:  Native 1.011  (default)" : Return 59
                    Case Else
                End Select
            End Get
        End Property
        Public EngiNumToSubtractFrom As String
        ''' <summary>
        ''' This value is always 14 below DividerField for the same label: 41 against 55, or 75
        ''' against 89.
        ''' </summary>
        Public ReadOnly Property EngiNumToSubtractFromField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 41
                    Case "WARBAND:  Native 1.134" : Return 41
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 41
                    Case "WARBAND:  Brytenwalda 1.332" : Return 41
                    Case "WARBAND:  Brytenwalda 1.335" : Return 41
                    Case "WARBAND:  Brytenwalda 1.36" : Return 41
                    Case "WARBAND:  Custom Commander 1.326" : Return 41
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 41
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 41
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 41
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 75
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 75
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 75
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 75
                    Case "WF&S:  Native 1.143  (default)" : Return 41
                    Case "WF&S:  Native 1.138 - 1.139" : Return 41
                    Case "M&B:  Native 1.011  (default)" : Return 41
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Unlike the other strings in this structure, this field has no Integer property beside it
        ''' here, so no lookup by modType exists for it in this code.
        ''' </summary>
        Public EngiNumDivider As String
    End Structure

#End Region

End Class
End Namespace
