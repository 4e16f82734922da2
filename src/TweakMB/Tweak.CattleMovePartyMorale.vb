' Maps the mod label held in frmMain.modType to fixed integers for cattle movement and party
' morale settings, with one small lookup table per read-only property. Each getter reads that
' label again every time it is called, so its result follows the current selection with no cached
' state and no required call order. A label that matches none of the Case strings skips every
' branch, and the getter returns the Int32 default of 0. Most properties sit beside a public
' String field with a matching name, which the structures store as plain data and never compute or
' check.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _CattleMoveType
        ''' <summary>
        ''' Every listed label gives 13, so the only variation is between listed labels and unlisted
        ''' ones, which get 0. A newly supported mod needs its own Case here and in each table below
        ''' to get a nonzero value.
        ''' </summary>
        Public ReadOnly Property MoveTypeField() As Int32
            Get
                ' The Case strings must match the label character for character, including the two
                ' spaces after each colon and the two before the parenthesised default marker, or
                ' the lookup falls through to 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 13
                    Case "WARBAND:  Native 1.134" : Return 13
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 13
                    Case "WARBAND:  Brytenwalda 1.332" : Return 13
                    Case "WARBAND:  Brytenwalda 1.335" : Return 13
                    Case "WARBAND:  Brytenwalda 1.36" : Return 13
                    Case "WARBAND:  Custom Commander 1.326" : Return 13
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 13
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 13
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 13
                    Case "WF&S:  Native 1.143  (default)" : Return 13
                    Case "WF&S:  Native 1.138 - 1.139" : Return 13
                    Case "M&B:  Native 1.011  (default)" : Return 13
                End Select
            End Get
        End Property
    End Structure

    ''' <summary>
    ''' Unlike the other two structures, this one is not declared Partial. It groups three String
    ''' fields, each with its own per-mod number.
    ''' </summary>
    Public Structure _CattleMoveSpeed
        ''' <summary>
        ''' The getter below does not read this field. The structure only stores it next to
        ''' MoveSpeedField.
        ''' </summary>
        Public MoveSpeed As String
        ''' <summary>
        ''' Every listed label gives 4, the same value PathFindingSkillField returns, and an
        ''' unlisted label gives 0.
        ''' </summary>
        Public ReadOnly Property MoveSpeedField() As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Brytenwalda 1.335" : Return 4
                    Case "WARBAND:  Brytenwalda 1.36" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 4
                    Case "WF&S:  Native 1.143  (default)" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139" : Return 4
                    Case "M&B:  Native 1.011  (default)" : Return 4
                End Select
            End Get
        End Property

        Public RidingSkill As String
        ''' <summary>
        ''' Every listed label gives 2, and an unlisted label gives 0, so this is the smallest
        ''' nonzero value in the cattle tables.
        ''' </summary>
        Public ReadOnly Property RidingSkillField() As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 2
                    Case "WARBAND:  Native 1.134" : Return 2
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2
                    Case "WARBAND:  Brytenwalda 1.335" : Return 2
                    Case "WARBAND:  Brytenwalda 1.36" : Return 2
                    Case "WARBAND:  Custom Commander 1.326" : Return 2
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 2
                    Case "WF&S:  Native 1.143  (default)" : Return 2
                    Case "WF&S:  Native 1.138 - 1.139" : Return 2
                    Case "M&B:  Native 1.011  (default)" : Return 2
                End Select
            End Get
        End Property

        Public PathFindingSkill As String
        ''' <summary>
        ''' Every listed label gives 4, and an unlisted label gives 0, matching MoveSpeedField case
        ''' for case.
        ''' </summary>
        Public ReadOnly Property PathFindingSkillField() As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Brytenwalda 1.335" : Return 4
                    Case "WARBAND:  Brytenwalda 1.36" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 4
                    Case "WF&S:  Native 1.143  (default)" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139" : Return 4
                    Case "M&B:  Native 1.011  (default)" : Return 4
                End Select
            End Get
        End Property

    End Structure

    Partial Public Structure _PartyMorale
        Public MoraleNegatedByHeroes As String
        ''' <summary>
        ''' Most labels give 28. The exceptions are 1257 AD with 48 and the two Floris packs with 36
        ''' for 2.30 and 44 for 2.40, so for Floris the result depends on the pack version as well
        ''' as the mod.
        ''' </summary>
        Public ReadOnly Property MoraleNegatedByHeroesField() As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 28
                    Case "WARBAND:  Native 1.134" : Return 28
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 48
                    Case "WARBAND:  Brytenwalda 1.332" : Return 28
                    Case "WARBAND:  Brytenwalda 1.335" : Return 28
                    Case "WARBAND:  Brytenwalda 1.36" : Return 28
                    Case "WARBAND:  Custom Commander 1.326" : Return 28
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 28
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 36
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 44
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 28
                    Case "WF&S:  Native 1.143  (default)" : Return 28
                    Case "WF&S:  Native 1.138 - 1.139" : Return 28
                    Case "M&B:  Native 1.011  (default)" : Return 28
                End Select
            End Get
        End Property

        Public MoraleFromLeadership As String
        ''' <summary>
        ''' This table varies the most: 79 for Native and most Warband mods, 155 for 1257 AD, 91 and
        ''' 145 for Floris 2.30 and 2.40, 61 for both WF&amp;S labels and 57 for M&amp;B. For every
        ''' Warband label the result is exactly 7 above MoraleFromLeadershipKingField, for example
        ''' 79 against 72, or 145 against 138.
        ''' </summary>
        Public ReadOnly Property MoraleFromLeadershipField() As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 79
                    Case "WARBAND:  Native 1.134" : Return 79
                    ' The 1257 AD value is almost twice the Native 79, just as its
                    ' MoraleNegatedByHeroesField (48) is larger than the common 28.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 155
                    Case "WARBAND:  Brytenwalda 1.332" : Return 79
                    Case "WARBAND:  Brytenwalda 1.335" : Return 79
                    Case "WARBAND:  Brytenwalda 1.36" : Return 79
                    Case "WARBAND:  Custom Commander 1.326" : Return 79
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 79
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 91
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 145
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 79
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 79
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 79
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 79
                    Case "WF&S:  Native 1.143  (default)" : Return 61
                    Case "WF&S:  Native 1.138 - 1.139" : Return 61
                    Case "M&B:  Native 1.011  (default)" : Return 57
                End Select
            End Get
        End Property

        Public MoraleFromLeadershipKing As String
        ''' <summary>
        ''' Warband labels give 72, 148, 84 or 138, and both WF&amp;S labels also give 72, which is
        ''' above their MoraleFromLeadershipField of 61 instead of 7 below it.
        ''' </summary>
        Public ReadOnly Property MoraleFromLeadershipKingField() As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 72
                    Case "WARBAND:  Native 1.134" : Return 72
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 148
                    Case "WARBAND:  Brytenwalda 1.332" : Return 72
                    Case "WARBAND:  Brytenwalda 1.335" : Return 72
                    Case "WARBAND:  Brytenwalda 1.36" : Return 72
                    Case "WARBAND:  Custom Commander 1.326" : Return 72
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 72
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 84
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 138
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 72
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 72
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 72
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 72
                    Case "WF&S:  Native 1.143  (default)" : Return 72
                    Case "WF&S:  Native 1.138 - 1.139" : Return 72
                    ' M&B Native 1.011 returns -1, the only negative value in any table here. It
                    ' stays distinguishable from the 0 an unlisted label produces.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Unlike the other String fields in these structures, this one has no companion Field
        ''' property, so no mod-specific number is attached to it.
        ''' </summary>
        Public DisableCompanionInteraction As String
    End Structure

End Class
End Namespace
