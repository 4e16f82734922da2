' Maps the selected game or mod, held as a display string in frmMain.modType, to fixed integers
' used by the Misc and Sieges tweak settings. Each read-only property reads frmMain.modType again
' on every access. It then picks its value with a Select Case over the same thirteen mod names, so
' a change of selection takes effect on the next read without any refresh call. Nothing here is
' cached or written, and the properties share no state other than that string. If a mod name is
' not in the list, the Get ends without a Return, and Visual Basic then yields the Integer default
' of 0.
Namespace MB_test
Partial Public Class Tweak

    Partial Public Structure _Misc
        ''' <summary>
        ''' Returns 43 for most Warband mods and for WF&amp;S, 79 for Custom Commander 1.326 and
        ''' both Floris Mod Pack entries, and -1 for M&amp;B Native 1.011. For example, with modType
        ''' set to "WARBAND:  Floris Mod Pack 2.40", the Select reaches that Case and the property
        ''' yields 79. The -1 is the only negative value any property here returns, so code using
        ''' this number cannot assume it is zero or above.
        ''' </summary>
        Public ReadOnly Property HoursToReadBookField() As Integer
            Get
                ' The string is compared whole, so the double spaces after the colon and before
                ' "(default)" must match exactly. A label written with single spaces falls through
                ' every Case, and the property returns 0.
                Dim ModType As String = frmMain.modType
                Select Case ModType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 43
                    Case "WARBAND:  Native 1.134"
                        Return 43
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 43
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 43
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 79
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 43
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 79
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 79
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 43
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 43
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 43

                    ' WF&S has one entry whose label covers both 1.138 and 1.139, so both versions
                    ' get the same value in every property here.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 43

                    Case "M&B:  Native 1.011  (default)"
                        Return -1

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 106 for every listed mod, including WF&amp;S and M&amp;B. The Select only
        ''' matters in that an unlisted mod gives 0 instead of 106.
        ''' </summary>
        Public ReadOnly Property DisableStatLossFlagField() As Integer
            Get
                Dim ModType As String = frmMain.modType
                Select Case ModType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 106
                    Case "WARBAND:  Native 1.134"
                        Return 106
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 106
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 106
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 106
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 106
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 106
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 106
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 106
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 106
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 106

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 106

                    Case "M&B:  Native 1.011  (default)"
                        Return 106

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Pairs with MercenariesAvailableMaxField: in every listed case the max is exactly one
        ''' more than the min, for example 20 and 21 for Native 1.143, or 54 and 55 for 1257 AD
        ''' 0.95pre10. Neither property reads the other, so a mod added here needs its own Case in
        ''' the max property as well.
        ''' </summary>
        Public ReadOnly Property MercenariesAvailableMinField() As Integer
            Get
                Dim ModType As String = frmMain.modType
                Select Case ModType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 20
                    Case "WARBAND:  Native 1.134"
                        Return 20
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' 1257 AD 0.95pre10 is the only mod whose value differs from 20.
                        Return 54
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 20
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 20
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 20
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 20
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 20

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 20

                    Case "M&B:  Native 1.011  (default)"
                        Return 20

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Each value is a separate literal rather than min plus one, so editing
        ''' MercenariesAvailableMinField does not change anything returned here.
        ''' </summary>
        Public ReadOnly Property MercenariesAvailableMaxField() As Integer
            Get
                Dim ModType As String = frmMain.modType
                Select Case ModType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 21
                    Case "WARBAND:  Native 1.134"
                        Return 21
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 55
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 21
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 21
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 21

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 21

                    Case "M&B:  Native 1.011  (default)"
                        Return 21

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 20 for all Warband mods and 32 for WF&amp;S and M&amp;B Native. For Warband mods
        ''' the renew value of 21 is one above this. For the other two games it is 11 below: M&amp;B
        ''' Native gives 32 here and 21 in MercenaryContractLengthRenewField.
        ''' </summary>
        Public ReadOnly Property MercenaryContractLengthInitialField() As Integer
            Get
                Dim ModType As String = frmMain.modType
                Select Case ModType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 20
                    Case "WARBAND:  Native 1.134"
                        Return 20
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 20
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 20
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 20
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 20
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 20
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 20

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 32

                    Case "M&B:  Native 1.011  (default)"
                        Return 32

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 21 for every listed mod, so unlike the initial length it does not vary by game.
        ''' </summary>
        Public ReadOnly Property MercenaryContractLengthRenewField() As Integer
            Get
                Dim ModType As String = frmMain.modType
                Select Case ModType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 21
                    Case "WARBAND:  Native 1.134"
                        Return 21
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 21
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 21
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 21

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 21

                    Case "M&B:  Native 1.011  (default)"
                        Return 21

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 73 for most mods and 76 for 1257 AD 0.95pre10, Brytenwalda 1.332 and Floris Mod
        ''' Pack 2.40. Floris 2.30 stays at 73, so the two Floris entries take different values and
        ''' cannot share one Case.
        ''' </summary>
        Public ReadOnly Property RunAwayTimerField() As Integer
            Get
                Dim ModType As String = frmMain.modType
                Select Case ModType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 73
                    Case "WARBAND:  Native 1.134"
                        Return 73
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 76
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 76
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 73
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 73
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 73
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 76
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 73
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 73
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 73

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 73

                    Case "M&B:  Native 1.011  (default)"
                        ' M&B Native 1.011 returns 0. That is the same value an unlisted mod
                        ' produces when no Case matches, so a caller reading 0 cannot tell those
                        ' two situations apart.
                        Return 0

                End Select
            End Get
        End Property
    End Structure
    Partial Public Structure _Sieges
        ''' <summary>
        ''' Declared with Dim inside a Structure, these String fields are Public. None of the
        ''' properties in this structure reads or sets them, and each ...Field property returns its
        ''' own literal independently of them.
        ''' </summary>
        Dim LadderDivider As String
        Dim LadderDividerText As String

        Dim SiegeTowerMultiplier As String
        Dim SiegeTowerMultiplierText As String

        'speed of tower moving to wal
        Dim SiegeTowerSpeedMultiplier As String


        ''' <summary>
        ''' Returns 28 for every listed mod; an unlisted mod gives 0.
        ''' </summary>
        Public ReadOnly Property LadderDividerField() As Integer
            Get
                Dim ModType As String = frmMain.modType
                Select Case ModType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 28
                    Case "WARBAND:  Native 1.134"
                        Return 28
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 28
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 28
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 28
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 28
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 28
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 28

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 28

                    Case "M&B:  Native 1.011  (default)"
                        Return 28

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 34 for every listed mod, six more than LadderDividerField in each case, though
        ''' the two values are separate literals and do not depend on each other.
        ''' </summary>
        Public ReadOnly Property LadderDividerTextField() As Integer
            Get
                Dim ModType As String = frmMain.modType
                Select Case ModType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 34
                    Case "WARBAND:  Native 1.134"
                        Return 34
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 34
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 34
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 34
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 34
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 34
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 34

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 34

                    Case "M&B:  Native 1.011  (default)"
                        Return 34

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 24 for every listed mod and uses the same Select layout as the other properties.
        ''' Each mod keeps its own Case even where the values are equal, so one mod's value can be
        ''' changed by editing only its own Return line.
        ''' </summary>
        Public ReadOnly Property SiegeTowerMultiplierField() As Integer
            Get
                Dim ModType As String = frmMain.modType
                Select Case ModType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 24
                    Case "WARBAND:  Native 1.134"
                        Return 24
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 24
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 24
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 24
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 24
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 24
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 24

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 24

                    Case "M&B:  Native 1.011  (default)"
                        Return 24

                End Select
            End Get

        End Property

    End Structure

End Class
End Namespace
