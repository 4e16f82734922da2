' Supplies per-mod lookup values for the mayor quest options. Each read-only property switches on
' frmMain.modType, the label of the selected game or mod, and returns the integer or text stored
' for that label. Nothing is cached, so every read reflects whatever modType holds at that moment,
' and modType must be set before these properties are read. The integer properties fall back to 0
' and the text property to an empty string when the label is not one of the thirteen listed. A
' second structure declares string fields for miscellaneous settings.
Namespace MB_test
Partial Public Class Tweak

#Region "MB_test_menu"

    '************************************
    '*      MAYOR QUEST OPTIONS
    '*
    Partial Structure _QuestsMayor


        ''' <summary>
        ''' Returns the integer paired with the active mod label. Example: for "WARBAND:
        ''' Brytenwalda 1.332" the result is 903, which is Native 1.143's 853 plus 50. The other
        ''' five integer properties before AddMeetToMenuField follow the same pattern.
        ''' </summary>
        Public ReadOnly Property TroublesomeBanditsField As Integer
            Get
                ' No Case Else assigns this, so it stays at the Integer default of 0 when no label
                ' matches, and a 0 result therefore means the label was not recognised.
                Dim returnValue As Integer

                ' The labels must match modType exactly, spacing included: two spaces after the
                ' colon and two before "(default)". Native 1.143, Native 1.134, Custom Commander,
                ' Diplomacy, both Floris packs and WF&S share one value here. 1257 AD,
                ' Brytenwalda, the three Pendor labels and M&B 1.011 each use a different one.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)" : returnValue = 853
                    Case "WARBAND:  Native 1.134" : returnValue = 853
                    ' 826 is 27 below Native's 853. From MoveCattleField on, the 1257 AD gap to
                    ' Native widens to 38, so its values cannot be derived from Native by one
                    ' fixed offset.
                    Case "WARBAND:  1257 AD 0.95pre10" : returnValue = 826
                    Case "WARBAND:  Brytenwalda 1.332" : returnValue = 903
                    Case "WARBAND:  Custom Commander 1.326" : returnValue = 853
                    Case "WARBAND:  Diplomacy 3.3.2" : returnValue = 853
                    Case "WARBAND:  Floris Mod Pack 2.30" : returnValue = 853
                    Case "WARBAND:  Floris Mod Pack 2.40" : returnValue = 853
                    ' All three Pendor labels sit 12 above Native in every property before
                    ' AddMeetToMenuField: 865, 937, 993, 1104, 1163 and 1200.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : returnValue = 865
                    Case "WARBAND:  Prophesy of Pendor 3.205" : returnValue = 865
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : returnValue = 865
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : returnValue = 853
                    ' The M&B 1.011 value is far below the Warband ones: 552 against 853, a gap of
                    ' 301. It shares no offset with the other labels.
                    Case "M&B:  Native 1.011  (default)" : returnValue = 552
                End Select

                Return returnValue
            End Get
        End Property


        ''' <summary>
        ''' Uses the same lookup pattern. Native's 925 is 72 above TroublesomeBanditsField's 853,
        ''' while Brytenwalda (975) and Pendor (937) keep their +50 and +12 offsets from Native. An
        ''' unmatched label returns 0.
        ''' </summary>
        Public ReadOnly Property KidnappedGirlField As Integer
            Get
                Dim returnValue As Integer

                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)" : returnValue = 925
                    Case "WARBAND:  Native 1.134" : returnValue = 925
                    ' 898 keeps the same 27 gap below Native seen in TroublesomeBanditsField. From
                    ' the next property on, that gap is 38.
                    Case "WARBAND:  1257 AD 0.95pre10" : returnValue = 898
                    Case "WARBAND:  Brytenwalda 1.332" : returnValue = 975
                    Case "WARBAND:  Custom Commander 1.326" : returnValue = 925
                    Case "WARBAND:  Diplomacy 3.3.2" : returnValue = 925
                    Case "WARBAND:  Floris Mod Pack 2.30" : returnValue = 925
                    Case "WARBAND:  Floris Mod Pack 2.40" : returnValue = 925
                    Case "WARBAND:  Prophesy of Pendor 3.204" : returnValue = 937
                    Case "WARBAND:  Prophesy of Pendor 3.205" : returnValue = 937
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : returnValue = 937
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : returnValue = 925
                    Case "M&B:  Native 1.011  (default)" : returnValue = 620
                End Select

                Return returnValue
            End Get
        End Property


        ''' <summary>
        ''' Same lookup. Native gives 981, and 1257 AD's 943 is the first value 38 below Native
        ''' rather than 27.
        ''' </summary>
        Public ReadOnly Property MoveCattleField As Integer
            Get
                Dim returnValue As Integer

                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)" : returnValue = 981
                    Case "WARBAND:  Native 1.134" : returnValue = 981
                    Case "WARBAND:  1257 AD 0.95pre10" : returnValue = 943
                    Case "WARBAND:  Brytenwalda 1.332" : returnValue = 1031
                    Case "WARBAND:  Custom Commander 1.326" : returnValue = 981
                    Case "WARBAND:  Diplomacy 3.3.2" : returnValue = 981
                    Case "WARBAND:  Floris Mod Pack 2.30" : returnValue = 981
                    Case "WARBAND:  Floris Mod Pack 2.40" : returnValue = 981
                    Case "WARBAND:  Prophesy of Pendor 3.204" : returnValue = 993
                    Case "WARBAND:  Prophesy of Pendor 3.205" : returnValue = 993
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : returnValue = 993
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : returnValue = 981
                    ' For M&B 1.011, 676 is 305 below Native's 981. That differs from the 301 gap
                    ' in TroublesomeBanditsField, so each M&B value has to be kept by hand.
                    Case "M&B:  Native 1.011  (default)" : returnValue = 676
                End Select

                Return returnValue
            End Get
        End Property


        ''' <summary>
        ''' Same lookup. Native 1092, Brytenwalda 1142 (+50), Pendor 1104 (+12), 1257 AD 1054 (-38)
        ''' and M&amp;B 747. An unmatched label gives 0.
        ''' </summary>
        Public ReadOnly Property PersuadePeaceField As Integer
            Get
                Dim returnValue As Integer

                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)" : returnValue = 1092
                    Case "WARBAND:  Native 1.134" : returnValue = 1092
                    Case "WARBAND:  1257 AD 0.95pre10" : returnValue = 1054
                    Case "WARBAND:  Brytenwalda 1.332" : returnValue = 1142
                    Case "WARBAND:  Custom Commander 1.326" : returnValue = 1092
                    Case "WARBAND:  Diplomacy 3.3.2" : returnValue = 1092
                    Case "WARBAND:  Floris Mod Pack 2.30" : returnValue = 1092
                    Case "WARBAND:  Floris Mod Pack 2.40" : returnValue = 1092
                    Case "WARBAND:  Prophesy of Pendor 3.204" : returnValue = 1104
                    Case "WARBAND:  Prophesy of Pendor 3.205" : returnValue = 1104
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : returnValue = 1104
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : returnValue = 1092
                    Case "M&B:  Native 1.011  (default)" : returnValue = 747
                End Select

                Return returnValue
            End Get
        End Property


        ''' <summary>
        ''' Same lookup. Native 1151, with Brytenwalda, Pendor and 1257 AD at +50, +12 and -38
        ''' respectively, M&amp;B at 806, and 0 for an unknown label.
        ''' </summary>
        Public ReadOnly Property DealWithLootersField As Integer
            Get
                Dim returnValue As Integer

                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)" : returnValue = 1151
                    Case "WARBAND:  Native 1.134" : returnValue = 1151
                    Case "WARBAND:  1257 AD 0.95pre10" : returnValue = 1113
                    Case "WARBAND:  Brytenwalda 1.332" : returnValue = 1201
                    Case "WARBAND:  Custom Commander 1.326" : returnValue = 1151
                    Case "WARBAND:  Diplomacy 3.3.2" : returnValue = 1151
                    Case "WARBAND:  Floris Mod Pack 2.30" : returnValue = 1151
                    Case "WARBAND:  Floris Mod Pack 2.40" : returnValue = 1151
                    Case "WARBAND:  Prophesy of Pendor 3.204" : returnValue = 1163
                    Case "WARBAND:  Prophesy of Pendor 3.205" : returnValue = 1163
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : returnValue = 1163
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : returnValue = 1151
                    Case "M&B:  Native 1.011  (default)" : returnValue = 806
                End Select

                Return returnValue
            End Get
        End Property


        ''' <summary>
        ''' Same lookup. Native 1188, Brytenwalda 1238, Pendor 1200, 1257 AD 1150 and M&amp;B 843.
        ''' Only the exact labels below produce a nonzero value.
        ''' </summary>
        Public ReadOnly Property DealWithNightBanditsField As Integer
            Get
                Dim returnValue As Integer

                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)" : returnValue = 1188
                    Case "WARBAND:  Native 1.134" : returnValue = 1188
                    Case "WARBAND:  1257 AD 0.95pre10" : returnValue = 1150
                    Case "WARBAND:  Brytenwalda 1.332" : returnValue = 1238
                    Case "WARBAND:  Custom Commander 1.326" : returnValue = 1188
                    Case "WARBAND:  Diplomacy 3.3.2" : returnValue = 1188
                    Case "WARBAND:  Floris Mod Pack 2.30" : returnValue = 1188
                    Case "WARBAND:  Floris Mod Pack 2.40" : returnValue = 1188
                    Case "WARBAND:  Prophesy of Pendor 3.204" : returnValue = 1200
                    Case "WARBAND:  Prophesy of Pendor 3.205" : returnValue = 1200
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : returnValue = 1200
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : returnValue = 1188
                    Case "M&B:  Native 1.011  (default)" : returnValue = 843
                End Select

                Return returnValue
            End Get
        End Property


        ''' <summary>
        ''' Unlike the six properties above, 1257 AD and Brytenwalda share Native's 567 here. Only
        ''' the Pendor labels and M&amp;B 1.011 differ.
        ''' </summary>
        Public ReadOnly Property AddMeetToMenuField As Integer
            Get
                Dim returnValue As Integer


                Select Case (frmMain.modType)

                    Case "WARBAND:  Native 1.143  (default)" : returnValue = 567
                    Case "WARBAND:  Native 1.134" : returnValue = 567
                    Case "WARBAND:  1257 AD 0.95pre10" : returnValue = 567
                    Case "WARBAND:  Brytenwalda 1.332" : returnValue = 567
                    Case "WARBAND:  Custom Commander 1.326" : returnValue = 567
                    Case "WARBAND:  Diplomacy 3.3.2" : returnValue = 567
                    Case "WARBAND:  Floris Mod Pack 2.30" : returnValue = 567
                    Case "WARBAND:  Floris Mod Pack 2.40" : returnValue = 567
                    ' Pendor 3.204 and 3.205 both use 687. Pendor 3.3 - 3.301 uses 691, four
                    ' higher, so the three Pendor labels do not share one value in this property.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : returnValue = 687
                    Case "WARBAND:  Prophesy of Pendor 3.205" : returnValue = 687
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : returnValue = 691
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : returnValue = 567
                    ' At 446, M&B 1.011 is 121 below the common Warband value of 567.
                    Case "M&B:  Native 1.011  (default)" : returnValue = 446
                End Select

                Return returnValue
            End Get

        End Property


        ''' <summary>
        ''' Returns a whole space-separated line of text for the active label. Each Case returns at
        ''' once, so no later Case is tested. The text must be kept byte for byte, including the
        ''' leading space, the double spaces and the trailing " . ", because it is returned
        ''' unchanged.
        ''' </summary>
        Public ReadOnly Property AddMeetToMenuText() As String
            Get
                Select Case (frmMain.modType)
                    ' Every Warband label except Pendor 3.3 - 3.301 returns exactly this same
                    ' string. Editing one copy without the others would make those labels diverge.
                    Case "WARBAND:  Native 1.143  (default)" : Return " mno_guild_master_meeting  1 541 3 144115188075856213 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Native 1.134" : Return " mno_guild_master_meeting  1 541 3 144115188075856213 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  1257 AD 0.95pre10" : Return " mno_guild_master_meeting  1 541 3 144115188075856213 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Brytenwalda 1.332" : Return " mno_guild_master_meeting  1 541 3 144115188075856213 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Custom Commander 1.326" : Return " mno_guild_master_meeting  1 541 3 144115188075856213 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Diplomacy 3.3.2" : Return " mno_guild_master_meeting  1 541 3 144115188075856213 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return " mno_guild_master_meeting  1 541 3 144115188075856213 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return " mno_guild_master_meeting  1 541 3 144115188075856213 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return " mno_guild_master_meeting  1 541 3 144115188075856213 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return " mno_guild_master_meeting  1 541 3 144115188075856213 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    ' Identical to the other Warband strings except for one token, which ends in
                    ' 517 instead of 516. This label is also singled out by AddMeetToMenuField,
                    ' with 691.
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return " mno_guild_master_meeting  1 541 3 144115188075856213 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063517 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return " mno_guild_master_meeting  1 541 3 144115188075856213 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    ' Differs from the Warband strings in three tokens. One replacement value
                    ' appears in both places where the Warband text has the value ending 213, and
                    ' the token ending 516 is replaced as well.
                    Case "M&B:  Native 1.011  (default)" : Return " mno_guild_master_meeting  1 541 3 144115188075856056 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063394 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856056 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    ' Unlike the integer properties, an unmatched label explicitly yields an empty
                    ' string rather than Nothing, so callers can test for "" without a null check.
                    Case Else : Return ""
                End Select
            End Get

        End Property


    End Structure 'QuestsMayor


#End Region


#Region "Menu_items_from_script_scene_props.txt"

    ' scripts.txt

    Partial Structure _Misc


        ''' <summary>
        ''' Dim in a Structure declares a Public field. As Strings, these fields start as Nothing
        ''' until assigned, and assigning a _Misc value to another variable copies each field.
        ''' </summary>
        Dim HoursToReadBook As String
        Dim DisableStatLossFlag As String
        ''' <summary>
        ''' MercenariesAvailableMin and MercenariesAvailableMax are stored as text. Nothing in this
        ''' structure checks that either parses as a number or that Min does not exceed Max.
        ''' </summary>
        Dim MercenariesAvailableMin As String
        Dim MercenariesAvailableMax As String
        ''' <summary>
        ''' MercenaryContractLengthInitial and MercenaryContractLengthRenew are separate fields, so
        ''' each can be set independently of the other.
        ''' </summary>
        Dim MercenaryContractLengthInitial As String
        Dim MercenaryContractLengthRenew As String
        Dim RunAwayTimer As String

    End Structure  'Mics

#End Region


End Class
End Namespace
