' Supplies fixed integers that depend on which game or mod is selected, reading the shared
' frmMain.modType string every time a property is read. Every property is a Select Case over the
' same list of mod strings and returns a hard-coded number for each one. Any string not in the
' list, such as one with a single space after the colon instead of two, falls through to Case Else
' and returns 0. In _HonorOther, each lookup sits next to a public String field with the same base
' name. Nothing is cached, so changing frmMain.modType changes every result on the next read.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _BattleMapSize
        ''' <summary>
        ''' The result is 21 for the 1257 AD entry and the three Brytenwalda entries, and 13 for
        ''' every other listed mod. For example, "WARBAND:  Brytenwalda 1.36" gives 21 and
        ''' "WF&amp;S:  Native 1.143  (default)" gives 13.
        ''' </summary>
        Public ReadOnly Property PlainForestStartPos() As Integer
            Get
                ' Each case label has two spaces after the colon, and Native labels also have two
                ' spaces before "(default)". modType must carry that exact spacing to match a case
                ' here.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 13
                    Case "WARBAND:  Native 1.134"
                        Return 13
                    ' 1257 AD groups with the Brytenwalda entries at 21 rather than with the
                    ' Native entries at 13.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 21

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 13

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 13

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 13
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 13


                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 13


                    Case "WF&S:  Native 1.143  (default)"
                        Return 13
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 13

                    Case "M&B:  Native 1.011  (default)"
                        Return 13

                    ' An unlisted mod yields 0 instead of raising an error, so callers must treat
                    ' 0 as "no entry for this mod".
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every listed mod gets the same value as in PlainForestStartPos: 21 for 1257 AD and
        ''' Brytenwalda, 13 for the rest, and 0 for an unlisted mod. The table is kept separately,
        ''' so editing one property does not change the others.
        ''' </summary>
        Public ReadOnly Property SnowForestStartPos() As Integer
            Get
                ' The same exact-string matching applies, so a new mod must be added to this
                ' Select Case as well as to the plain and desert ones to get a nonzero value.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 13
                    Case "WARBAND:  Native 1.134"
                        Return 13
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 21

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 13

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 13

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 13
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 13

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 13

                    Case "WF&S:  Native 1.143  (default)"
                        Return 13
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 13

                    Case "M&B:  Native 1.011  (default)"
                        Return 13

                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This is a third copy of the 21/13/0 table. For instance, "WARBAND:  Floris Mod Pack
        ''' 2.40" gives 13 here, just as it does for the plain and snow properties.
        ''' </summary>
        Public ReadOnly Property DesertForestStartPos() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 13
                    Case "WARBAND:  Native 1.134"
                        Return 13
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 21

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 13

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 13

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 13
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 13

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 13

                    Case "WF&S:  Native 1.143  (default)"
                        Return 13
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 13

                    Case "M&B:  Native 1.011  (default)"
                        Return 13

                    Case Else
                        Return 0
                End Select
            End Get
        End Property

    End Structure

    Partial Public Structure _HonorOther
        ''' <summary>
        ''' As a String field of a structure, this starts as Nothing in a new _HonorOther value
        ''' until it is assigned.
        ''' </summary>
        Public AbandonCauseOfPretender As String
        ''' <summary>
        ''' Most listed mods get 140. The exceptions are 1257 AD with 136, Prophesy of Pendor 3.3 -
        ''' 3.301 and 3.41 with 146, and M&amp;B Native 1.011 with 115.
        ''' </summary>
        Public ReadOnly Property AbandonCauseOfPretenderField() As Integer
            Get
                ' Values here vary more across mods than in the other lookups, so a new mod cannot
                ' be assumed to share the Native 1.143 value of 140.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 140
                    Case "WARBAND:  Native 1.134"
                        Return 140
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 136
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 140
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 140
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 140

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 140

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 140

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 140
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 140

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 140
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 140
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        ' The Pendor entries split by version: 3.204 and 3.205 return 140, while
                        ' 3.3 - 3.301 and 3.41 return 146. Because of this, each Pendor string has
                        ' its own case.
                        Return 146
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 146

                    Case "WF&S:  Native 1.143  (default)"
                        Return 140
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 140

                    ' The M&B entry returns 115, the lowest value in this table. No other listed
                    ' entry falls below 136.
                    Case "M&B:  Native 1.011  (default)"
                        Return 115

                    ' An unlisted mod gets 0, which no listed mod returns here.
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This starts as Nothing until assigned, like the other String fields in this structure.
        ''' </summary>
        Public AllowDefeatedLordFree As String
        ''' <summary>
        ''' Every listed mod returns 16 and only an unlisted one returns 0. The mod string therefore
        ''' matters here only for telling known mods from unknown ones.
        ''' </summary>
        Public ReadOnly Property AllowDefeatedLordFreeField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 16
                    Case "WARBAND:  Native 1.134"
                        Return 16
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 16
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 16
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 16
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 16

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 16

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 16

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 16

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 16

                    Case "WF&S:  Native 1.143  (default)"
                        Return 16
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 16

                    Case "M&B:  Native 1.011  (default)"
                        Return 16

                    ' 0 is the only way this lookup differs between mods.
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This starts as Nothing until assigned.
        ''' </summary>
        Public AllowPrisonerLordFree As String
        ''' <summary>
        ''' This has the same table as AllowDefeatedLordFreeField, 16 for every listed mod and 0
        ''' otherwise, but it is kept as its own Select Case.
        ''' </summary>
        Public ReadOnly Property AllowPrisonerLordFreeField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 16
                    Case "WARBAND:  Native 1.134"
                        Return 16
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 16
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 16
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 16
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 16

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 16

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 16

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 16

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 16

                    Case "WF&S:  Native 1.143  (default)"
                        Return 16
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 16

                    Case "M&B:  Native 1.011  (default)"
                        Return 16

                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This starts as Nothing until assigned.
        ''' </summary>
        Public AttackNoProvocation As String
        ''' <summary>
        ''' Most listed mods return 51. 1257 AD returns 47 and M&amp;B Native 1.011 returns -1.
        ''' </summary>
        Public ReadOnly Property AttackNoProvocationField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 51
                    Case "WARBAND:  Native 1.134"
                        Return 51
                    ' 1257 AD is the only Warband entry that differs here, giving 47 against 51
                    ' for the rest.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 47
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 51
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 51
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 51

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 51

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 51

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 51
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 51

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 51

                    Case "WF&S:  Native 1.143  (default)"
                        Return 51
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 51

                    ' -1 differs from the 0 of Case Else, so a caller can tell this listed mod
                    ' apart from an unknown one by the sign of the result.
                    Case "M&B:  Native 1.011  (default)"
                        Return -1

                    Case Else
                        Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Like the fields above, these Strings start as Nothing in a new _HonorOther value until
        ''' assigned. Being a structure, _HonorOther is copied on assignment, so setting one of them
        ''' on a copy does not change the original.
        ''' </summary>
        Public BreakTruce As String
        Public ConfirmRansomDemand As String
        Public DeclareWar As String
        Public IgnoreProvocation As String
        Public MakePeace As String
        Public RejectRansom As String
        Public SelectNobleBackground As String

    End Structure

End Class
End Namespace
