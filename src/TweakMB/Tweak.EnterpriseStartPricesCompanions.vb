' Maps the currently selected game or mod label, read from frmMain.modType, to fixed integers for
' the enterprise start, enterprise price and companion-management settings. Each read-only
' property runs a Select Case over the exact label and returns a constant. The price properties
' instead return a base plus the caller's modifier. Nothing is cached, so every read reflects
' whatever modType holds at that moment. The Boolean and String fields sit beside the properties
' as per-setting values, and the properties supply the mod-dependent number for each. A label that
' matches no Case falls out of the Select, and the property returns Integer's default, 0.
Namespace TweakMB
Partial Public Class Tweak

#Region "CoRE"

    Partial Public Structure _EnterpriseStart
        ''' <summary>
        ''' Returns 25 for every listed Warband and WF&amp;S label and -1 for the M&amp;B label.
        ''' Because -1 lies outside the values the other labels give, a caller can tell that entry
        ''' apart from the rest.
        ''' </summary>
        Public ReadOnly Property TimeToStartField As Integer
            Get
                Select Case frmMain.modType
                    ' Labels must match character for character, including the double spaces after
                    ' the colon and before "(default)". A near-miss label lands in no Case and
                    ' yields 0.
                    Case "WARBAND:  Native 1.143  (default)" : Return 25
                    Case "WARBAND:  Native 1.134" : Return 25
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 25
                    Case "WARBAND:  Brytenwalda 1.332" : Return 25
                    Case "WARBAND:  Brytenwalda 1.335" : Return 25
                    Case "WARBAND:  Brytenwalda 1.36" : Return 25
                    Case "WARBAND:  Custom Commander 1.326" : Return 25
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 25
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 25
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 25

                    Case "WF&S:  Native 1.143  (default)" : Return 25
                    Case "WF&S:  Native 1.138 - 1.139" : Return 25

                    ' This is the only label that does not return 25. It is also the only one that
                    ' gets a negative value from this property.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
    End Structure

    ''' <summary>
    ''' Groups three string fields for the output and two inputs with three parameterized
    ''' properties. Each property offsets a per-mod base by the caller's modifier, so one call gives
    ''' a number for one slot.
    ''' </summary>
    Public Structure _EnterprisePrices
        Public OutputX As String
        Public InputX As String
        Public Input2X As String
        ''' <summary>
        ''' Being Default, this property is what an indexed read on an instance returns, so
        ''' prices(3) is the same as prices.OutputXField(3). Worked example: with modType set to the
        ''' Warband Native 1.143 label and modifier 3, the first Case matches and returns 42 + 3 =
        ''' 45. A modifier of 0 returns the bare base, 42. With the default integer overflow checks,
        ''' a modifier near Integer.MaxValue makes the addition throw OverflowException.
        ''' </summary>
        Default Public ReadOnly Property OutputXField(ByVal modifier As Integer) As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 42 + modifier
                    Case "WARBAND:  Native 1.134" : Return 42 + modifier
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 42 + modifier
                    Case "WARBAND:  Brytenwalda 1.332" : Return 42 + modifier
                    Case "WARBAND:  Brytenwalda 1.335" : Return 42 + modifier
                    Case "WARBAND:  Brytenwalda 1.36" : Return 42 + modifier
                    Case "WARBAND:  Custom Commander 1.326" : Return 42 + modifier
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 42 + modifier
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 42 + modifier
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 42 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 42 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 42 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 42 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 42 + modifier

                    Case "WF&S:  Native 1.143  (default)" : Return 42 + modifier
                    Case "WF&S:  Native 1.138 - 1.139" : Return 42 + modifier

                    ' Returns -1 without adding the modifier. For this label the result is
                    ' therefore -1 for any modifier.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Follows the same pattern as OutputXField with a base of 85, so modifier 3 gives 88 on
        ''' any listed Warband or WF&amp;S label. This property is not Default and must be called by
        ''' name.
        ''' </summary>
        Public ReadOnly Property InputXField(ByVal modifier As Integer) As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 85 + modifier
                    Case "WARBAND:  Native 1.134" : Return 85 + modifier
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 85 + modifier
                    Case "WARBAND:  Brytenwalda 1.332" : Return 85 + modifier
                    Case "WARBAND:  Brytenwalda 1.335" : Return 85 + modifier
                    Case "WARBAND:  Brytenwalda 1.36" : Return 85 + modifier
                    Case "WARBAND:  Custom Commander 1.326" : Return 85 + modifier
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 85 + modifier
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 85 + modifier
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 85 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 85 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 85 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 85 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 85 + modifier

                    Case "WF&S:  Native 1.143  (default)" : Return 85 + modifier
                    Case "WF&S:  Native 1.138 - 1.139" : Return 85 + modifier

                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Uses a base of 170, so modifier 3 gives 173. For any single modifier, the three price
        ''' properties therefore keep fixed gaps: 45, 88 and 173 differ by 43 and 85.
        ''' </summary>
        Public ReadOnly Property Input2XField(ByVal modifier As Integer) As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 170 + modifier
                    Case "WARBAND:  Native 1.134" : Return 170 + modifier
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 170 + modifier
                    Case "WARBAND:  Brytenwalda 1.332" : Return 170 + modifier
                    Case "WARBAND:  Brytenwalda 1.335" : Return 170 + modifier
                    Case "WARBAND:  Brytenwalda 1.36" : Return 170 + modifier
                    Case "WARBAND:  Custom Commander 1.326" : Return 170 + modifier
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 170 + modifier
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 170 + modifier
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 170 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 170 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 170 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 170 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 170 + modifier

                    Case "WF&S:  Native 1.143  (default)" : Return 170 + modifier
                    Case "WF&S:  Native 1.138 - 1.139" : Return 170 + modifier

                    ' Like the other two price properties, this one returns -1 for M&B regardless
                    ' of modifier, so all three agree on that label.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
    End Structure

    Partial Public Structure _CompanionManagement
        ''' <summary>
        ''' Per-setting flag. The number that goes with it comes from
        ''' PreventCompanionsFromLeavingField just below.
        ''' </summary>
        Public PreventCompanionsFromLeaving As Boolean
        ''' <summary>
        ''' Unlike the price properties, this value differs between mods. It is 56 for the Warband
        ''' labels through Floris 2.40, 60 for the four Prophesy of Pendor labels, and 8 for both
        ''' WF&amp;S labels and for M&amp;B. Any label added to the other properties must be added
        ''' here too, or it reads as 0.
        ''' </summary>
        Public ReadOnly Property PreventCompanionsFromLeavingField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 56
                    Case "WARBAND:  Native 1.134" : Return 56
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 56
                    Case "WARBAND:  Brytenwalda 1.332" : Return 56
                    Case "WARBAND:  Brytenwalda 1.335" : Return 56
                    Case "WARBAND:  Brytenwalda 1.36" : Return 56
                    Case "WARBAND:  Custom Commander 1.326" : Return 56
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 56
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 56
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 56
                    ' The four Pendor labels form their own group here. Keep them together when
                    ' editing so each Pendor version still returns 60.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 60
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 60
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 60
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 60

                    Case "WF&S:  Native 1.143  (default)" : Return 8
                    Case "WF&S:  Native 1.138 - 1.139" : Return 8

                    Case "M&B:  Native 1.011  (default)" : Return 8
                End Select
            End Get
        End Property
        Public WeHangDeserters As Boolean
        ''' <summary>
        ''' Returns 8 for every listed label. An unlisted label still gets 0, not 8, so a new label
        ''' must be added here even though the value never varies.
        ''' </summary>
        Public ReadOnly Property WeHangDesertersField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 8
                    Case "WARBAND:  Native 1.134" : Return 8
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 8
                    Case "WARBAND:  Brytenwalda 1.332" : Return 8
                    Case "WARBAND:  Brytenwalda 1.335" : Return 8
                    Case "WARBAND:  Brytenwalda 1.36" : Return 8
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
        Public DisablePostBattleComplaints As Boolean
        ''' <summary>
        ''' Returns 89 for every label except the four Pendor ones, which return 81. Pendor is lower
        ''' here but higher in PreventCompanionsFromLeavingField, so the two numbers do not shift
        ''' together between mods.
        ''' </summary>
        Public ReadOnly Property DisablePostBattleComplaintsField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 89
                    Case "WARBAND:  Native 1.134" : Return 89
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 89
                    Case "WARBAND:  Brytenwalda 1.332" : Return 89
                    Case "WARBAND:  Brytenwalda 1.335" : Return 89
                    Case "WARBAND:  Brytenwalda 1.36" : Return 89
                    Case "WARBAND:  Custom Commander 1.326" : Return 89
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 89
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 89
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 89
                    ' Pendor group: 81 instead of the 89 used by every other listed label.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 81
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 81
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 81
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 81

                    Case "WF&S:  Native 1.143  (default)" : Return 89
                    Case "WF&S:  Native 1.138 - 1.139" : Return 89

                    ' M&B shares 89 with the Warband and WF&S labels here, unlike the enterprise
                    ' properties, where it gets -1.
                    Case "M&B:  Native 1.011  (default)" : Return 89
                End Select
            End Get
        End Property
        ''' <summary>
        ''' These three flags are plain per-setting values. This structure block gives them no
        ''' mod-dependent number.
        ''' </summary>
        Public DisableMoralityComplaints As Boolean
        Public DisablePersonalityComplaints As Boolean
        Public DisableCompanionInteraction As Boolean
    End Structure

#End Region

End Class
End Namespace
