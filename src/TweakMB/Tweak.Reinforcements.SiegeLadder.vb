' Supplies per-mod integer constants for the reinforcement tweaks, one read-only property per
' value, each picking its result from the mod name held in frmMain.modType at the moment of the
' read. Nothing is stored in the structure, so every read runs the Select Case again and follows
' whatever modType currently holds; modType must be set before any property is read. All six
' properties list the same seventeen mod names. Adding a mod therefore means adding a Case to each
' property, or the new mod falls through to Integer's default of 0. The WARBAND, WF&S and M&B
' prefixes group the cases visually but play no special part in matching.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _Reinforcements


        ''' <summary>
        ''' Returns 23 for every listed mod except Brytenwalda 1.335 and 1.36, which get 48. An
        ''' unlisted modType leaves the Get without a Return, so Visual Basic yields 0.
        ''' </summary>
        Public ReadOnly Property SiegeThresholdAttackersField() As Integer
            Get
                ' Each Case string is compared whole against modType, including the doubled spaces
                ' after the colon and before "(default)". A name built with single spaces matches
                ' no Case and gets 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 23
                    Case "WARBAND:  Native 1.134" : Return 23
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 23
                    Case "WARBAND:  Brytenwalda 1.332" : Return 23
                    ' Brytenwalda 1.335 and 1.36 are the only mods whose values differ from the
                    ' common set in the four threshold and wave properties: 48, 35, 14 and 23
                    ' instead of 23, 24, 8 and 9.
                    Case "WARBAND:  Brytenwalda 1.335" : Return 48
                    Case "WARBAND:  Brytenwalda 1.36" : Return 48
                    Case "WARBAND:  Custom Commander 1.326" : Return 23
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 23

                    Case "WF&S:  Native 1.143  (default)" : Return 23
                    Case "WF&S:  Native 1.138 - 1.139" : Return 23

                    Case "M&B:  Native 1.011  (default)" : Return 23
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Follows the same pattern as the attacker threshold and is one above it for most mods (24
        ''' against 23). For Brytenwalda 1.335 and 1.36 it is 35 against 48, so the defender value
        ''' is not always the larger one.
        ''' </summary>
        Public ReadOnly Property SiegeThresholdDefendersField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 24
                    Case "WARBAND:  Native 1.134" : Return 24
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 24
                    Case "WARBAND:  Brytenwalda 1.332" : Return 24
                    Case "WARBAND:  Brytenwalda 1.335" : Return 35
                    Case "WARBAND:  Brytenwalda 1.36" : Return 35
                    Case "WARBAND:  Custom Commander 1.326" : Return 24
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 24
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 24
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 24

                    Case "WF&S:  Native 1.143  (default)" : Return 24
                    Case "WF&S:  Native 1.138 - 1.139" : Return 24

                    Case "M&B:  Native 1.011  (default)" : Return 24
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Attacker wave value: 8 for most mods and 14 for the two later Brytenwalda releases, with
        ''' 0 when modType is not listed.
        ''' </summary>
        Public ReadOnly Property SiegeWavesAttackersField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 8
                    Case "WARBAND:  Native 1.134" : Return 8
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 8
                    Case "WARBAND:  Brytenwalda 1.332" : Return 8
                    Case "WARBAND:  Brytenwalda 1.335" : Return 14
                    Case "WARBAND:  Brytenwalda 1.36" : Return 14
                    Case "WARBAND:  Custom Commander 1.326" : Return 8
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 8

                    Case "WF&S:  Native 1.143  (default)" : Return 8
                    Case "WF&S:  Native 1.138 - 1.139" : Return 8

                    Case "M&B:  Native 1.011  (default)" : Return 8
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Defender wave value: 9 for most mods against 8 for attackers. For Brytenwalda 1.335 and
        ''' 1.36 the gap widens to 23 against 14.
        ''' </summary>
        Public ReadOnly Property SiegeWavesDefendersField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 9
                    Case "WARBAND:  Native 1.134" : Return 9
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 9
                    Case "WARBAND:  Brytenwalda 1.332" : Return 9
                    Case "WARBAND:  Brytenwalda 1.335" : Return 23
                    Case "WARBAND:  Brytenwalda 1.36" : Return 23
                    Case "WARBAND:  Custom Commander 1.326" : Return 9
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 9

                    Case "WF&S:  Native 1.143  (default)" : Return 9
                    Case "WF&S:  Native 1.138 - 1.139" : Return 9

                    Case "M&B:  Native 1.011  (default)" : Return 9
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The first of a pair with SiegeLadderSkipCount_2, and unlike the properties above it
        ''' varies widely by mod. It gives 24 for Native Warband, WF&amp;S and Diplomacy, 34 for
        ''' Brytenwalda 1.332, 30 for the later Brytenwalda releases, 28 for every Prophesy of
        ''' Pendor entry and 23 for M&amp;B.
        ''' </summary>
        Public ReadOnly Property SiegeLadderSkipCount_1() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 24
                    Case "WARBAND:  Native 1.134" : Return 24
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 24
                    Case "WARBAND:  Brytenwalda 1.332" : Return 34
                    Case "WARBAND:  Brytenwalda 1.335" : Return 30
                    Case "WARBAND:  Brytenwalda 1.36" : Return 30
                    ' Custom Commander and both Floris entries return -1 here and in
                    ' SiegeLadderSkipCount_2, a negative value no other mod gets. These three mods
                    ' are set apart from the rest by a negative result in both counts, while an
                    ' unlisted mod gives 0 instead.
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 24
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 28

                    Case "WF&S:  Native 1.143  (default)" : Return 24
                    Case "WF&S:  Native 1.138 - 1.139" : Return 24

                    ' M&B is the only entry at 23 here, one below the 24 shared by Native Warband
                    ' and WF&S.
                    Case "M&B:  Native 1.011  (default)" : Return 23
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Second count of the pair: 1 for most mods and 2 for Brytenwalda 1.335 and 1.36. Read
        ''' together, Native Warband gives 24 and 1, Prophesy of Pendor 28 and 1, Brytenwalda 1.335
        ''' 30 and 2, and Floris -1 and -1.
        ''' </summary>
        Public ReadOnly Property SiegeLadderSkipCount_2() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 1
                    Case "WARBAND:  Native 1.134" : Return 1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1
                    Case "WARBAND:  Brytenwalda 1.335" : Return 2
                    Case "WARBAND:  Brytenwalda 1.36" : Return 2
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 1

                    Case "WF&S:  Native 1.143  (default)" : Return 1
                    Case "WF&S:  Native 1.138 - 1.139" : Return 1

                    Case "M&B:  Native 1.011  (default)" : Return 1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every listed mod returns 23, so this property differs only between a listed mod (23) and
        ''' an unlisted one (0). Giving one mod a different value needs only its Case line changed.
        ''' </summary>
        Public ReadOnly Property StandardBattleThresholdAttackersField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 23
                    Case "WARBAND:  Native 1.134" : Return 23
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 23
                    Case "WARBAND:  Brytenwalda 1.332" : Return 23
                    Case "WARBAND:  Brytenwalda 1.335" : Return 23
                    Case "WARBAND:  Brytenwalda 1.36" : Return 23
                    Case "WARBAND:  Custom Commander 1.326" : Return 23
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 23

                    Case "WF&S:  Native 1.143  (default)" : Return 23
                    Case "WF&S:  Native 1.138 - 1.139" : Return 23

                    ' Select Case stops at the first matching Case. A duplicate mod name added
                    ' below an existing one in any of these properties would never be reached, and
                    ' its value would be ignored.
                    Case "M&B:  Native 1.011  (default)" : Return 23
                End Select
            End Get
        End Property


    End Structure

End Class
End Namespace
