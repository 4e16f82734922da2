' Supplies fixed per-mod data for village quest, bandit infestation and mayor quest tweaks. Each
' read-only property looks up My.Forms.frmMain.modType in a Select Case and returns either a
' complete trigger definition string or a mod-specific integer. Nothing is cached, so every read
' reflects whatever modType holds at that moment. The public String fields store the values
' themselves. The matching properties with a Field suffix depend only on the selected mod, and an
' unlisted mod yields an empty trigger string or the integer 0.
Option Infer On


Namespace MB_test
Partial Public Class Tweak


#Region "MSet structs"

    Partial Structure _QuestRepeatTimersVillage

        ''' <summary>
        ''' Creates a string containing the full trigger definition for the AddMeetToMenu trigger.
        ''' </summary>
        Public ReadOnly Property AddMeetToMenuText As String

            Get
                ' The property reads modType on every access. The eleven Warband cases and the
                ' WF&S case all return the same string character for character, so a change to
                ' that trigger text has to be repeated in each of those twelve branches.
                Select Case My.Forms.frmMain.modType
                    ' Case labels match modType as exact text, including the two spaces after each
                    ' colon and the two spaces before "(default)". A label differing only in
                    ' spacing or letter case falls through to Case Else.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Native 1.134"
                        Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Custom Commander 1.326"
                        Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    ' The M&B 1.011 string differs from the Warband text in two recurring numeric
                    ' tokens. It also has one space instead of two before the closing period, so
                    ' the two variants cannot be kept in sync by copying one over the other.
                    Case "M&B:  Native 1.011  (default)"
                        Return " mno_village_elder_meeting  3 2147484189 3 144115188075856056 35 2 2147484189 3 144115188075856056 35 1 2147484209 3 144115188075856056 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063394 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856056 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0 . "
                    ' Any mod name not listed above returns an empty string rather than raising an
                    ' error. Code that uses this text cannot tell an unsupported mod from a
                    ' present but blank definition.
                    Case Else
                        Return ""
                End Select

            End Get
        End Property

    End Structure


    ''' <summary>
    ''' Holds the five bandit-infestation settings as strings. Each one is paired with a Field
    ''' property that gives an integer chosen only by the selected mod. Unlike the structures on
    ''' either side of it, it is declared without Partial.
    ''' </summary>
    Structure _BanditInfestations

        ''' <summary>
        ''' As fields of a Structure, these strings are Nothing in a new or zeroed instance.
        ''' Assigning the structure to another variable copies all five references together.
        ''' </summary>
        Public BanditsMultiplier As String
        Public BanditsDivider As String
        Public ChanceForInfestation As String
        ''' <summary>
        ''' Paired with FarmersMaxField, whose value is always one above FarmersMinField in the
        ''' listed mods.
        ''' </summary>
        Public FarmersMax As String
        Public FarmersMin As String

        ''' <summary>
        ''' Mods that share Native's numbering return 289. 1257 AD, Brytenwalda, the three Pendor
        ''' entries and M&amp;B 1.011 shift the value to 296, 457, 406 and 240.
        ''' </summary>
        Public ReadOnly Property BanditsMultiplierField As Integer

            Get
                ' Every getter in this structure repeats the same list of mod names in the same
                ' order, so a newly supported mod needs a case added to all five.
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 289
                    Case "WARBAND:  Native 1.134"
                        Return 289
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 296
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 457
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 289
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 289
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 289
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 289
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 406
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 406
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 406
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 289
                    ' M&B 1.011 gives the lowest values in all four offset-style properties here,
                    ' for example 240 against Native 1.143's 289.
                    Case "M&B:  Native 1.011  (default)"
                        Return 240
                    ' Case Else has no Return, so the getter reaches End Get and Visual Basic
                    ' returns Integer's default, 0, for an unlisted mod.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Each mod's value is its BanditsMultiplierField plus 4. For example, 289 becomes 293 for
        ''' Native, 457 becomes 461 for Brytenwalda and 240 becomes 244 for M&amp;B 1.011, and every
        ''' listed mod keeps that spacing.
        ''' </summary>
        Public ReadOnly Property BanditsDividerField As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 293
                    Case "WARBAND:  Native 1.134"
                        Return 293
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 300
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 461
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 293
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 293
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 293
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 293
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 410
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 410
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 410
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 293
                    Case "M&B:  Native 1.011  (default)"
                        Return 244
                    ' Falls through with no Return, giving 0 for an unlisted mod as in the getter
                    ' above.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This value does not follow the mod groups the other four properties use. Only Native
        ''' 1.143 returns 148, and every other listed mod, M&amp;B 1.011 included, returns 110.
        ''' </summary>
        Public ReadOnly Property ChanceForInfestationField As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 148
                    Case "WARBAND:  Native 1.134"
                        Return 110
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 110
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 110
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 110
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 110
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 110
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 110
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 110
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 110
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 110
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 110
                    Case "M&B:  Native 1.011  (default)"
                        Return 110
                    ' An unlisted mod again gives 0 here, the Integer default, because no value is
                    ' returned.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Across all listed mods this is FarmersMinField plus 1, and BanditsMultiplierField plus
        ''' 9. For example, Native has 289, 297 and 298, while Pendor has 406, 414 and 415.
        ''' </summary>
        Public ReadOnly Property FarmersMaxField As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 298
                    Case "WARBAND:  Native 1.134"
                        Return 298
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 305
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 466
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 298
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 298
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 298
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 298
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 415
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 415
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 415
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 298
                    Case "M&B:  Native 1.011  (default)"
                        Return 249
                    ' No Return in this branch, so the result is 0 when modType matches none of
                    ' the labels.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Always one below FarmersMaxField for the same mod. For example, Brytenwalda returns 465
        ''' here and 466 there, and 1257 AD returns 304 and 305.
        ''' </summary>
        Public ReadOnly Property FarmersMinField As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 297
                    Case "WARBAND:  Native 1.134"
                        Return 297
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 304
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 465
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 297
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 297
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 297
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 297
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 414
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 414
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 414
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 297
                    Case "M&B:  Native 1.011  (default)"
                        Return 248
                    ' Unlisted mods get 0, the same as the other Field getters in this structure.
                    Case Else
                End Select
            End Get
        End Property
    End Structure


    Partial Structure _QuestsMayor

        ''' <summary>
        ''' Mayor quest settings are stored as strings. In this declaration only DeliverWineToTown
        ''' has a per-mod Field property beside it, and the other quest strings have none here.
        ''' </summary>
        Public DeliverWineToTown As String
        Public TroublesomeBandits As String
        Public KidnappedGirl As String
        Public MoveCattle As String
        Public PersuadePeace As String
        Public DealWithLooters As String
        Public DealWithNightBandits As String
        ''' <summary>
        ''' A text field sits next to a Boolean. The Boolean is False in any new or zeroed instance
        ''' of the structure, so it reads False until code sets it.
        ''' </summary>
        Public AddMeetToMenu As String
        Public AddMeetToMenuAdded As Boolean

        ''' <summary>
        ''' The mod grouping differs from the bandit values. 1257 AD gets a lower number than Native
        ''' (783 against 810), Brytenwalda gets 860, all three Pendor entries get 822 and M&amp;B
        ''' 1.011 gets 509.
        ''' </summary>
        Public ReadOnly Property DeliverWineToTownField As Integer

            Get
                ' Like the other getters, this one depends only on modType at the moment of the
                ' call, so the result changes as soon as a different mod is selected.
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 810
                    Case "WARBAND:  Native 1.134"
                        Return 810
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 783
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 860
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 810
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 810
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 810
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 810
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 822
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 822
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 822
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 810
                    Case "M&B:  Native 1.011  (default)"
                        Return 509
                    ' Returns the Integer default of 0 when modType matches none of the listed
                    ' mods, because this branch has no Return.
                    Case Else
                End Select
            End Get
        End Property

    End Structure

#End Region

End Class
End Namespace
