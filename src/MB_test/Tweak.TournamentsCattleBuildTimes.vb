' Maps the mod name held in frmMain.modType to a fixed integer for each tournament-bet,
' cattle-move, tournament-renown and village build-time setting. Each read-only property repeats
' the same Select Case over the same thirteen mod strings and returns the integer listed for the
' matching case. No property caches a result, so every read looks at frmMain.modType again. If
' modType changes, the next read follows the new mod. Most mods share one value, so the few cases
' with different numbers are where the mods actually differ.
Namespace MB_test
Partial Public Class Tweak


    Partial Structure _TournamentBets
        ''' <summary>
        ''' Returns 81 for every listed mod. If modType matches none of the cases, the Get ends
        ''' without a Return, and Visual Basic then gives the Integer default of 0.
        ''' </summary>
        Public ReadOnly Property Bet5FieldnameField() As Integer
            Get
                ' Under the default binary string comparison, a case matches only if modType is
                ' exactly that text, including case and the doubled spaces after the colon. A
                ' string that differs in one character drops to the 0 default.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 81
                    Case "WARBAND:  Native 1.134" : Return 81
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 81
                    Case "WARBAND:  Brytenwalda 1.332" : Return 81
                    Case "WARBAND:  Custom Commander 1.326" : Return 81
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 81
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 81
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 81
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 81
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 81
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 81

                    ' The WF&S and M&B cases use their own prefixes, so each is a separate string
                    ' that has to match exactly, just like the WARBAND entries.
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 81

                    Case "M&B:  Native 1.011  (default)" : Return 81


                End Select

            End Get
        End Property
        ''' <summary>
        ''' Returns 90 for all thirteen listed mods and 0 for any other modType value, because no
        ''' Case Else is given.
        ''' </summary>
        Public ReadOnly Property Bet5AmountField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 90
                    Case "WARBAND:  Native 1.134" : Return 90
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 90
                    Case "WARBAND:  Brytenwalda 1.332" : Return 90
                    Case "WARBAND:  Custom Commander 1.326" : Return 90
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 90
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 90
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 90
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 90
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 90
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 90

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 90

                    Case "M&B:  Native 1.011  (default)" : Return 90


                End Select

            End Get
        End Property
        ''' <summary>
        ''' Returns 91 for every listed mod. This is one above Bet5AmountField's 90, and no mod
        ''' gives either property a different value.
        ''' </summary>
        Public ReadOnly Property Bet5DisplayField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 91
                    Case "WARBAND:  Native 1.134" : Return 91
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 91
                    Case "WARBAND:  Brytenwalda 1.332" : Return 91
                    Case "WARBAND:  Custom Commander 1.326" : Return 91
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 91
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 91
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 91
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 91
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 91
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 91

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 91

                    Case "M&B:  Native 1.011  (default)" : Return 91


                End Select

            End Get
        End Property

        ''' <summary>
        ''' Returns 96 for every listed mod and 0 otherwise. Adding a mod means adding its string to
        ''' this Select and to every other one in this class, or that mod gets 0 here.
        ''' </summary>
        Public ReadOnly Property Bet5MinimumNeededField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 96
                    Case "WARBAND:  Native 1.134" : Return 96
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 96
                    Case "WARBAND:  Brytenwalda 1.332" : Return 96
                    Case "WARBAND:  Custom Commander 1.326" : Return 96
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 96
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 96
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 96
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 96
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 96
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 96

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 96

                    Case "M&B:  Native 1.011  (default)" : Return 96


                End Select

            End Get
        End Property
    End Structure

    ''' <summary>This is a HQ2 hack. This field value determines what MT value is written to a troop or party following a cattle move (when the move is determined to work)</summary>
    Structure _CattleMoveType
        ''' <summary>
        ''' Held as a String, while MoveTypeField below returns an Integer. Nothing shown here
        ''' assigns or reads it.
        ''' </summary>
        Public MoveType As String

        ''' <summary>
        ''' Returns 13 for each listed mod. No mod has its own value, so the only way to get another
        ''' result is an unlisted modType, which yields 0.
        ''' </summary>
        Public ReadOnly Property MoveTypeField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 13
                    Case "WARBAND:  Native 1.134" : Return 13
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 13
                    Case "WARBAND:  Brytenwalda 1.332" : Return 13
                    Case "WARBAND:  Custom Commander 1.326" : Return 13
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 13
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 13
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 13

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 13

                    Case "M&B:  Native 1.011  (default)" : Return 13


                End Select

            End Get
        End Property

    End Structure
    ''' <summary>offsets for properly viewing and selecting renown setting after winning a tournament</summary>
    Structure _TournamentRenown
        ''' <summary>
        ''' These three String fields sit beside the Integer properties with matching names. Nothing
        ''' in these properties reads or writes them.
        ''' </summary>
        Public RenownForWin As String
        Public RelationGainedWithTown As String
        Public XPGained As String

        ''' <summary>
        ''' Returns 14 for every listed mod. Unlike the next two properties, it has no mod-specific
        ''' exceptions.
        ''' </summary>
        Public ReadOnly Property RenownForWinField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 14
                    Case "WARBAND:  Native 1.134" : Return 14
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 14
                    Case "WARBAND:  Brytenwalda 1.332" : Return 14
                    Case "WARBAND:  Custom Commander 1.326" : Return 14
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 14
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 14
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 14
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 14
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 14
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 14

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 14

                    Case "M&B:  Native 1.011  (default)" : Return 14


                End Select

            End Get
        End Property

        ''' <summary>
        ''' Returns 19 for all listed mods except Brytenwalda. For example, with modType set to
        ''' "WARBAND:  Brytenwalda 1.332" the Get returns 131, and for "WARBAND:  Diplomacy 3.3.2"
        ''' it returns 19.
        ''' </summary>
        Public ReadOnly Property RelationGainedWithTownField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 19
                    Case "WARBAND:  Native 1.134" : Return 19
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 19
                    ' This is the only case in this property that differs. Changing the shared
                    ' value of 19 does not change this one.
                    Case "WARBAND:  Brytenwalda 1.332" : Return 131
                    Case "WARBAND:  Custom Commander 1.326" : Return 19
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 19
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 19
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 19
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 19
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 19
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 19

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 19

                    Case "M&B:  Native 1.011  (default)" : Return 19


                End Select

            End Get
        End Property

        ''' <summary>
        ''' Returns 26 by default, 138 for Brytenwalda and 55 for the three Prophesy of Pendor
        ''' versions. It is the only property in the class with three distinct values.
        ''' </summary>
        Public ReadOnly Property XPGainedField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 26
                    Case "WARBAND:  Native 1.134" : Return 26
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 26
                    ' This is 7 more than Brytenwalda's 131 in RelationGainedWithTownField, the
                    ' same gap as between the default values 26 and 19.
                    Case "WARBAND:  Brytenwalda 1.332" : Return 138
                    Case "WARBAND:  Custom Commander 1.326" : Return 26
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 26
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 26
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 26
                    ' All three Pendor cases return 55. Pendor's DividerField has its own value,
                    ' 89, so the two properties differ for these mods.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 55 'pop and xp
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 55

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 26

                    Case "M&B:  Native 1.011  (default)" : Return 26


                End Select

            End Get
        End Property


    End Structure
    Partial Structure _VillageImprovementBuildTimes
        ''' <summary>
        ''' These four String fields are not used by the properties in this structure. Of them, only
        ''' Divider and DaysToAdd have a matching property in this structure.
        ''' </summary>
        Public Divider As String
        Public DaysToAdd As String
        Public EngiNumToSubtractFrom As String
        Public EngiNumDivider As String

        ''' <summary>1.011 divider used to calculate how many days uh new building will be under construction. The days are substracted from 45 native or added to the Engeeneering skill level * 2 days
        ''' In the WF&S the number to substract from is hte number of engineers +1</summary>
        Public ReadOnly Property DividerField() As Integer
            Get
                ' Returns 55 for every listed mod except the three Prophesy of Pendor versions,
                ' which return 89. The value 55 here is the same number as Pendor's XPGainedField
                ' result.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 55
                    Case "WARBAND:  Native 1.134" : Return 55
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 55
                    Case "WARBAND:  Brytenwalda 1.332" : Return 55
                    Case "WARBAND:  Custom Commander 1.326" : Return 55
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 55
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 55
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 55
                    ' Pendor 3.205 and 3.3 - 3.301 repeat 89 without the trailing note. Any change
                    ' to the Pendor value has to be made in all three lines.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 89 'pop exist but is setup differently no bug
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 89
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 89

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 55

                    Case "M&B:  Native 1.011  (default)" : Return 55


                End Select

            End Get
        End Property

        ''' <summary>how many days to add AFTER subtraction done by the DayNumToSubtractFrom field and dDvider</summary>
        Public ReadOnly Property DaysToAddField() As Integer
            Get
                ' Returns 59 by default and 93 for Pendor. In both cases the result is exactly 4
                ' more than DividerField's value for the same mod: 55 to 59, and 89 to 93.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 59
                    Case "WARBAND:  Native 1.134" : Return 59
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 59
                    Case "WARBAND:  Brytenwalda 1.332" : Return 59
                    Case "WARBAND:  Custom Commander 1.326" : Return 59
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 59
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 59
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 59
                    ' Keeping the Pendor entries at 93 preserves the offset of 4 from their
                    ' DividerField value of 89, the same offset every other mod shows.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 93 ' pop exist but is setup differently no bug
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 93
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 93

                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 59

                    Case "M&B:  Native 1.011  (default)" : Return 59


                End Select
            End Get
        End Property

    End Structure
End Class
End Namespace
