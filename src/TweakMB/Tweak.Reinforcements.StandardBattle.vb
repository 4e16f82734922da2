' Maps the selection string held in frmMain.modType to fixed integer settings for reinforcements:
' standard battle thresholds and wave sizes, three skip counts, and a village raid attacker
' threshold. Every property is read-only and recomputes its answer on each read through a Select
' Case on that string, so the values follow whatever selection is current when they are read. All
' seven properties list the same seventeen selection strings. Any other text falls to an empty
' Case Else, and the Integer default of 0 comes back. No property depends on another, so they can
' be read in any order.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _Reinforcements

        ''' <summary>
        ''' Returns 91 for every Warband and WF&amp;S entry and 23 for the single M&amp;B entry.
        ''' Each Case is compared with the whole selection string, so text that differs even in
        ''' spacing, such as one space after the colon instead of two, drops to Case Else.
        ''' </summary>
        Public ReadOnly Property StandardBattleThresholdDefendersField() As Integer
            Get
                ' Starts at 0 and only a matching Case changes it, so an unrecognized selection
                ' yields 0 rather than an exception; the same holds for every property below.
                Dim defenders As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)",
                         "WARBAND:  Native 1.134",
                         "WARBAND:  1257 AD 0.95pre10",
                         "WARBAND:  Brytenwalda 1.332",
                         "WARBAND:  Brytenwalda 1.335",
                         "WARBAND:  Brytenwalda 1.36",
                         "WARBAND:  Custom Commander 1.326",
                         "WARBAND:  Diplomacy 3.3.2",
                         "WARBAND:  Floris Mod Pack 2.30",
                         "WARBAND:  Floris Mod Pack 2.40",
                         "WARBAND:  Prophesy of Pendor 3.204",
                         "WARBAND:  Prophesy of Pendor 3.205",
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301",
                         "WARBAND:  Prophesy of Pendor 3.41",
                         "WF&S:  Native 1.143  (default)",
                         "WF&S:  Native 1.138 - 1.139"

                        defenders = 91

                    Case "M&B:  Native 1.011  (default)"

                        defenders = 23

                    Case Else

                End Select
                Return defenders
            End Get
        End Property          'StandardBattleThresholdDefendersField

        ''' <summary>
        ''' Yields 8 for every listed selection except Brytenwalda 1.335 and 1.36, which yield 88.
        ''' The four single-entry cases above the grouped list give the same 8 as the group, so
        ''' moving a name between them changes nothing.
        ''' </summary>
        Public ReadOnly Property StandardBattleWavesAttackersField() As Integer
            Get
                Dim attackers As Integer
                Select Case frmMain.modType

                    Case "WARBAND:  1257 AD 0.95pre10"
                        attackers = 8
                    Case "WARBAND:  Brytenwalda 1.332"
                        attackers = 8
                    Case "WARBAND:  Custom Commander 1.326"
                        attackers = 8
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        attackers = 8
                    Case "WARBAND:  Brytenwalda 1.335",
                         "WARBAND:  Brytenwalda 1.36"
                        ' Example: with modType set to Brytenwalda 1.335, this returns 88, while
                        ' StandardBattleWavesDefendersField returns -1 for the same selection.
                        attackers = 88
                    Case "WARBAND:  Native 1.143  (default)",
                         "WARBAND:  Native 1.134",
                         "WARBAND:  Diplomacy 3.3.2",
                         "WARBAND:  Floris Mod Pack 2.30",
                         "WARBAND:  Prophesy of Pendor 3.204",
                         "WARBAND:  Prophesy of Pendor 3.205",
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301",
                         "WARBAND:  Prophesy of Pendor 3.41",
                         "WF&S:  Native 1.143  (default)",
                         "WF&S:  Native 1.138 - 1.139",
                         "M&B:  Native 1.011  (default)"

                        attackers = 8
                    Case Else

                End Select
                Return attackers
            End Get
        End Property       'StandardBattleWavesAttackersField

        ''' <summary>
        ''' Returns 27 for the Warband and WF&amp;S selections and 8 for M&amp;B. It returns -1 for
        ''' the two Brytenwalda builds that get 88 attackers above. That -1 is an explicit listed
        ''' value and is distinct from the 0 an unknown selection produces.
        ''' </summary>
        Public ReadOnly Property StandardBattleWavesDefendersField() As Integer
            Get
                Dim defenders As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)",
                         "WARBAND:  Native 1.134",
                         "WARBAND:  1257 AD 0.95pre10",
                         "WARBAND:  Brytenwalda 1.332",
                         "WARBAND:  Custom Commander 1.326",
                         "WARBAND:  Diplomacy 3.3.2",
                         "WARBAND:  Floris Mod Pack 2.30",
                         "WARBAND:  Floris Mod Pack 2.40",
                         "WARBAND:  Prophesy of Pendor 3.204",
                         "WARBAND:  Prophesy of Pendor 3.205",
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301",
                         "WARBAND:  Prophesy of Pendor 3.41",
                         "WF&S:  Native 1.143  (default)",
                         "WF&S:  Native 1.138 - 1.139"

                        defenders = 27

                    Case "WARBAND:  Brytenwalda 1.335",
                         "WARBAND:  Brytenwalda 1.36"

                        defenders = -1

                    Case "M&B:  Native 1.011  (default)"

                        defenders = 8
                    Case Else

                End Select
                Return defenders
            End Get
        End Property       'StandardBattleWavesDefendersField

        ''' <summary>
        ''' The most varied mapping here, with six different positive counts from 13 to 22 plus -1
        ''' for four builds. Example: Prophesy of Pendor 3.41 gives 21, while the three earlier
        ''' Pendor builds share 17.
        ''' </summary>
        Public ReadOnly Property StandardBattleSkipCount_1() As Integer
            Get
                Dim skipcount As Integer
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)",
                     "WARBAND:  Native 1.134",
                     "WARBAND:  Diplomacy 3.3.2",
                     "WF&S:  Native 1.138 - 1.139"
                        skipcount = 13


                    Case "WARBAND:  1257 AD 0.95pre10",
                         "WARBAND:  Brytenwalda 1.335",
                         "WARBAND:  Brytenwalda 1.36"
                        skipcount = 15

                    Case "WARBAND:  Prophesy of Pendor 3.204",
                         "WARBAND:  Prophesy of Pendor 3.205",
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        skipcount = 17

                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        skipcount = 21
                    Case "WARBAND:  Brytenwalda 1.332"
                        skipcount = 22
                    Case "M&B:  Native 1.011  (default)"
                        ' M&B Native gets 14 here, -1 in StandardBattleSkipCount_2 and 0 in
                        ' StandardBattleSkipCount_3, so its three counts follow no single pattern.
                        skipcount = 14
                    ' These same four selections also receive -1 in StandardBattleSkipCount_2 and
                    ' StandardBattleSkipCount_3, so all three skip counts agree on which builds
                    ' take -1.
                    Case "WARBAND:  Custom Commander 1.326",
                             "WARBAND:  Floris Mod Pack 2.30",
                             "WARBAND:  Floris Mod Pack 2.40",
                             "WF&S:  Native 1.143  (default)"
                        skipcount = -1
                    Case Else

                End Select
                Return skipcount
            End Get
        End Property       'StandardBattleSkipCount_1

        ''' <summary>
        ''' Gives 2 for twelve listed selections and -1 for the other five, M&amp;B Native among
        ''' them. The M&amp;B entry has its own Case even though its value matches the group above
        ''' it.
        ''' </summary>
        Public ReadOnly Property StandardBattleSkipCount_2() As Integer
            Get
                Dim skipcount As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)",
                         "WARBAND:  Native 1.134",
                         "WARBAND:  1257 AD 0.95pre10",
                         "WARBAND:  Brytenwalda 1.332",
                         "WARBAND:  Brytenwalda 1.335",
                         "WARBAND:  Brytenwalda 1.36",
                         "WARBAND:  Diplomacy 3.3.2",
                         "WARBAND:  Prophesy of Pendor 3.204",
                         "WARBAND:  Prophesy of Pendor 3.205",
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301",
                         "WARBAND:  Prophesy of Pendor 3.41",
                         "WF&S:  Native 1.138 - 1.139"
                        skipcount = 2
                    Case "WARBAND:  Custom Commander 1.326",
                         "WARBAND:  Floris Mod Pack 2.30",
                         "WARBAND:  Floris Mod Pack 2.40",
                         "WF&S:  Native 1.143  (default)"
                        skipcount = -1
                    Case "M&B:  Native 1.011  (default)"
                        skipcount = -1
                    Case Else

                End Select
                Return skipcount
            End Get
        End Property       'StandardBattleSkipCount_2

        ''' <summary>
        ''' Gives 0 for thirteen selections, the same value an unlisted selection gets from Case
        ''' Else, so the returned value alone does not separate a listed 0 from an unknown modType.
        ''' Only the four builds shared with the -1 groups above differ.
        ''' </summary>
        Public ReadOnly Property StandardBattleSkipCount_3() As Integer
            Get
                Dim skipcount As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)",
                         "WARBAND:  Native 1.134",
                         "WARBAND:  1257 AD 0.95pre10",
                         "WARBAND:  Brytenwalda 1.332",
                         "WARBAND:  Brytenwalda 1.335",
                         "WARBAND:  Brytenwalda 1.36",
                         "WARBAND:  Diplomacy 3.3.2",
                         "WARBAND:  Prophesy of Pendor 3.204",
                         "WARBAND:  Prophesy of Pendor 3.205",
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301",
                         "WARBAND:  Prophesy of Pendor 3.41",
                         "WF&S:  Native 1.138 - 1.139",
                         "M&B:  Native 1.011  (default)"
                        skipcount = 0
                    Case "WARBAND:  Custom Commander 1.326",
                         "WARBAND:  Floris Mod Pack 2.30",
                         "WARBAND:  Floris Mod Pack 2.40",
                         "WF&S:  Native 1.143  (default)"
                        skipcount = -1
                    Case Else

                End Select
                Return skipcount
            End Get
        End Property       'StandardBattleSkipCount_3

        ''' <summary>
        ''' Every listed selection, M&amp;B included, maps to 23. The Select Case therefore only
        ''' separates known selections from unknown ones, which get 0.
        ''' </summary>
        Public ReadOnly Property VillageRaidThresholdAttackersField() As Integer
            Get
                Dim attackers As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)",
                         "WARBAND:  Native 1.134",
                         "WARBAND:  1257 AD 0.95pre10",
                         "WARBAND:  Brytenwalda 1.332",
                         "WARBAND:  Brytenwalda 1.335",
                         "WARBAND:  Brytenwalda 1.36",
                         "WARBAND:  Custom Commander 1.326",
                         "WARBAND:  Diplomacy 3.3.2",
                         "WARBAND:  Floris Mod Pack 2.30",
                         "WARBAND:  Floris Mod Pack 2.40",
                         "WARBAND:  Prophesy of Pendor 3.204",
                         "WARBAND:  Prophesy of Pendor 3.205",
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301",
                         "WARBAND:  Prophesy of Pendor 3.41",
                         "WF&S:  Native 1.143  (default)",
                         "WF&S:  Native 1.138 - 1.139",
                         "M&B:  Native 1.011  (default)"
                        attackers = 23
                    Case Else

                End Select
                Return attackers
            End Get
        End Property       'VillageRaidThresholdAttackersField

    End Structure   '_Reinforcements
End Class
End Namespace
