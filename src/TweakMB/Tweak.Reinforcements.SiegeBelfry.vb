' Supplies per-mod integer constants for siege belfry reinforcement settings, chosen by the label
' in the shared frmMain.modType. Each property reads that label on every call and returns the
' value listed for an exact match, or 0 for any other label. The properties use no instance state,
' so every copy of _Reinforcements returns the same values. Each result changes as soon as modType
' changes. The two skip-count properties return -1 for the same three labels, a value that callers
' can tell apart from the 0 returned for an unrecognised label.
Namespace TweakMB
Partial Public Class Tweak

    Partial Structure _Reinforcements

        ''' <summary>
        ''' Fifteen labels return 8. Brytenwalda 1.335 and 1.36 return 14 instead, so a change for
        ''' one Brytenwalda build may not apply to the other builds.
        ''' </summary>
        Public ReadOnly Property SiegeBelfryWavesAttackersField() As Integer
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
                    Case Else : Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Follows the same split as the attackers property: 9 for most labels and 23 for
        ''' Brytenwalda 1.335 and 1.36. Those two are again the only labels whose value differs.
        ''' </summary>
        Public ReadOnly Property SiegeBelfryWavesDefendersField() As Integer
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
                    Case Else : Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This is the most varied table. Native and Diplomacy Warband and both WF&amp;S labels
        ''' give 27, 1257 AD gives 37, and Brytenwalda 1.332 gives 36. Brytenwalda 1.335 and 1.36
        ''' and all four Prophesy labels give 31, and M&amp;B 1.011 gives 25.
        ''' </summary>
        Public ReadOnly Property SiegeBelfrySkipCount_1() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 27
                    Case "WARBAND:  Native 1.134" : Return 27
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 37
                    Case "WARBAND:  Brytenwalda 1.332" : Return 36
                    Case "WARBAND:  Brytenwalda 1.335" : Return 31
                    Case "WARBAND:  Brytenwalda 1.36" : Return 31
                    ' Custom Commander and both Floris labels return -1 here and also in
                    ' SiegeBelfrySkipCount_2. A caller that checks either property for -1
                    ' therefore sees the same three mods.
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 31
                    Case "WF&S:  Native 1.143  (default)" : Return 27
                    Case "WF&S:  Native 1.138 - 1.139" : Return 27
                    Case "M&B:  Native 1.011  (default)" : Return 25
                    ' The fallback of 0 cannot be mistaken for the -1 above, so an unrecognised
                    ' label stays distinguishable from the three -1 mods.
                    Case Else : Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 1 for most labels and 2 for Brytenwalda 1.335 and 1.36, the same two labels that
        ''' differ in the wave properties. Custom Commander and both Floris labels return -1. Read
        ''' together with SiegeBelfrySkipCount_1, Brytenwalda 1.36 yields the pair 31 and 2, and
        ''' Floris 2.40 yields -1 and -1.
        ''' </summary>
        Public ReadOnly Property SiegeBelfrySkipCount_2() As Integer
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
                    ' An unmatched label yields 0 here as well. Both skip counts then return 0,
                    ' which no listed label produces for either property.
                    Case Else : Return 0
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
