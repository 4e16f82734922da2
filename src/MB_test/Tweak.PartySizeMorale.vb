' Supplies per-mod integer values, kept beside string fields in structures nested in the partial
' Tweak class. Each read-only property reads the shared frmMain.modType string every time it is
' called and picks its value with a Select Case over exact mod names, so nothing is cached and the
' result follows the current selection. A name missing from a property's cases matches no branch,
' and the property then returns 0, which is the Integer default in Visual Basic. No string field
' carries logic of its own; each sits beside the property whose name adds the Field suffix.
Namespace MB_test
Partial Public Class Tweak


#Region "Common"

    Partial Public Structure _EnterpriseStart
        ''' <summary>
        ''' Returns 25 for every name in the first two cases and -1 for the third. Any other modType
        ''' returns 0, so a caller can tell -1 and 0 apart.
        ''' </summary>
        Public ReadOnly Property TimeToStartField As Integer
            Get
                Select Case frmMain.modType
                    ' Case labels are compared as whole strings, so the doubled spaces after the
                    ' colon and the bracketed suffixes must match modType exactly, or the branch
                    ' is skipped.
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", _
                        "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                        "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", _
                        "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 25

                    ' This name has its own case even though it returns the same 25 as the list
                    ' above, so either value can be changed without touching the other.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 25

                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property
    End Structure

    ''' <summary>
    ''' The String fields of this value type start as Nothing until they are assigned.
    ''' </summary>
    Public Structure _PartySize
        Public BasePartySize As String
        Public BasePartySizeUpgrade As String
        ''' <summary>
        ''' All thirteen listed names return 9. The list covers every name used elsewhere in this
        ''' file, so only a modType outside that set gives 0.
        ''' </summary>
        Public ReadOnly Property BasePartySizeField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", _
                        "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                        "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", _
                        "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", _
                        "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 9

                End Select
            End Get
        End Property

        Public BonusForLeadership As String
        ''' <summary>
        ''' Uses the same thirteen names as BasePartySizeField and returns 23 for each of them; an
        ''' unlisted modType returns 0.
        ''' </summary>
        Public ReadOnly Property BonusForLeadershipField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", _
                        "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                        "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", _
                        "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", _
                        "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 23

                End Select
            End Get
        End Property

        Public RenownForMoreTroops As String
        ''' <summary>
        ''' Splits the names three ways. The first eight and the last two both return 41, and the
        ''' three in the middle case return 45; for example, the second name of that middle case
        ''' reaches the second branch and gets 45.
        ''' </summary>
        Public ReadOnly Property RenownForMoreTroopsField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", _
                        "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                        "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40"
                        Return 41

                    Case "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 45

                    Case "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 41

                End Select
            End Get
        End Property

        Public PayTroopsTimer As String
        ''' <summary>
        ''' Returns 1 for every listed name. That is the smallest positive value in this file, so a
        ''' 0 from this property can only mean an unlisted mod.
        ''' </summary>
        Public ReadOnly Property PayTroopsTimerField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", _
                        "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                        "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", _
                        "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", _
                        "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 1

                End Select
            End Get
        End Property

        Public PreventCompanionsFromLeaving As String
        ''' <summary>
        ''' Returns 8 for every listed name, with no difference between mods.
        ''' </summary>
        Public ReadOnly Property PreventCompanionsFromLeavingField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", _
                        "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                        "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", _
                        "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", _
                        "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 8

                End Select
            End Get
        End Property

    End Structure

    Partial Public Structure _PartyMorale
        Public MoraleNegatedByHeroes As String
        ''' <summary>
        ''' Ten names share 28, and three names each get their own value (48, 36 and 44). Changing
        ''' one of those three leaves the shared group unchanged.
        ''' </summary>
        Public ReadOnly Property MoraleNegatedByHeroesField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  Brytenwalda 1.332", _
                        "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Prophesy of Pendor 3.204", _
                        "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", _
                        "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 28

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 48

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 36
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 44

                End Select
            End Get
        End Property

        Public MoraleFromLeadership As String
        ''' <summary>
        ''' Has six outcomes: 79 for a group of eight names, 155, 91 and 145 for single names, and
        ''' 61 and 57 for the last two. Unlike MoraleNegatedByHeroesField, those last two names are
        ''' not part of the first group here.
        ''' </summary>
        Public ReadOnly Property MoraleFromLeadershipField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  Brytenwalda 1.332", _
                        "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Prophesy of Pendor 3.204", _
                        "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 79

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 155

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 91
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 145

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 61

                    Case "M&B:  Native 1.011  (default)"
                        Return 57

                End Select
            End Get
        End Property

        Public MoraleFromLeadershipKing As String
        ''' <summary>
        ''' Nine names share 72, and three single names get 148, 84 and 138. Each of these values is
        ''' 7 below what MoraleFromLeadershipField returns for the same names (79, 155, 91, 145).
        ''' </summary>
        Public ReadOnly Property MoraleFromLeadershipKingField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  Brytenwalda 1.332", _
                        "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Prophesy of Pendor 3.204", _
                        "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", _
                        "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 72

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 148

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 84
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 138

                    ' This is the only name in this property that returns -1, which a caller can
                    ' tell apart from the 0 returned for an unlisted name.
                    Case "M&B:  Native 1.011  (default)"
                        Return -1

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Unlike the fields above it, this field has no paired Field property beside it.
        ''' </summary>
        Public DisableCompanionInteraction As String
    End Structure

#End Region

End Class
End Namespace
