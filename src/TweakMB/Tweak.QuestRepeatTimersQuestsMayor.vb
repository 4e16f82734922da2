' Maps the currently selected mod, read from frmMain.modType as a display string, to per-mod
' constants for the village quest repeat-timer tweak, and holds string and flag state for mayor
' quests. Each read-only property of _QuestRepeatTimersVillage reads frmMain.modType again on
' every access. Each one picks its value with a Select Case over the same seventeen mod labels, so
' switching the mod changes every result at once without any reset call. The integer properties
' have no Case Else, while AddMeetToMenuText does, so the two kinds give different results for an
' unrecognised label. _QuestsMayor only declares fields and has no behaviour here.
Namespace TweakMB
Partial Public Class Tweak

    Partial Structure _QuestRepeatTimersVillage
        ''' <summary>
        ''' Returns an integer chosen purely by the mod label; the structure's own data plays no
        ''' part. For example, "WARBAND:  Prophesy of Pendor 3.205" gives 620, "WF&amp;S:  Native
        ''' 1.143  (default)" gives 403, and most other Warband labels give 608. A label that
        ''' matches no Case leaves the Get without a Return, so Visual Basic returns the Integer
        ''' default 0.
        ''' </summary>
        ReadOnly Property CattleDeliveryField() As Integer
            Get
                ' Each Case label must equal modType in full, including the double space after the
                ' colon and before "(default)"; a label with different spacing matches nothing and
                ' falls through to the 0 result.
                Select Case frmMain.modType
                    ' Ten Warband labels, from here through Floris Mod Pack 2.40, share 608, so a
                    ' change meant for all of them has to be made on ten separate lines.
                    Case "WARBAND:  Native 1.143  (default)" : Return 608
                    Case "WARBAND:  Native 1.134" : Return 608
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 608
                    Case "WARBAND:  Brytenwalda 1.332" : Return 608
                    Case "WARBAND:  Brytenwalda 1.335" : Return 608
                    Case "WARBAND:  Brytenwalda 1.36" : Return 608
                    Case "WARBAND:  Custom Commander 1.326" : Return 608
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 608
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 608
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 608
                    ' The four Prophesy of Pendor labels share 620 here, twelve above the 608 used
                    ' by the other Warband labels; the same offset of twelve appears in
                    ' TrainVillagersField, where they give 665 against 653.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 620
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 620
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 620
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 620
                    ' The two WF&S labels differ here: this one gives 403, while WF&S 1.138 -
                    ' 1.139 on the next line uses the Warband value 608, so they cannot share one
                    ' Case.
                    Case "WF&S:  Native 1.143  (default)" : Return 403
                    Case "WF&S:  Native 1.138 - 1.139" : Return 608
                    ' M&B Native 1.011 gives 307, the smallest value in this table.
                    Case "M&B:  Native 1.011  (default)" : Return 307
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Uses the same lookup as CattleDeliveryField, and in every listed case its value is
        ''' exactly 45 more: 608 gives 653, 620 gives 665, 403 gives 448 and 307 gives 352. Changing
        ''' a value in one table does not change the other. Unmatched labels again return 0.
        ''' </summary>
        ReadOnly Property TrainVillagersField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 653
                    Case "WARBAND:  Native 1.134" : Return 653
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 653
                    Case "WARBAND:  Brytenwalda 1.332" : Return 653
                    Case "WARBAND:  Brytenwalda 1.335" : Return 653
                    Case "WARBAND:  Brytenwalda 1.36" : Return 653
                    Case "WARBAND:  Custom Commander 1.326" : Return 653
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 653
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 653
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 653
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 665
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 665
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 665
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 665
                    ' WF&S 1.143 gives 448 here, 45 above its 403 in CattleDeliveryField, while
                    ' WF&S 1.138 - 1.139 keeps the Warband value 653.
                    Case "WF&S:  Native 1.143  (default)" : Return 448
                    Case "WF&S:  Native 1.138 - 1.139" : Return 653
                    Case "M&B:  Native 1.011  (default)" : Return 352
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every one of the seventeen listed labels returns 9, so the Select only separates known
        ''' labels from unknown ones, which get the Integer default 0.
        ''' </summary>
        ReadOnly Property EldersRepeatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 9
                    Case "WARBAND:  Native 1.134" : Return 9
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 9
                    Case "WARBAND:  Brytenwalda 1.332" : Return 9
                    Case "WARBAND:  Brytenwalda 1.335" : Return 9
                    Case "WARBAND:  Brytenwalda 1.36" : Return 9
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
        ''' Returns 523 for the two Warband Native labels and 470 for M&amp;B Native 1.011; every
        ''' other listed label returns -1. Callers can therefore see three kinds of result: a
        ''' positive value, -1 for a listed mod, and 0 for a label not listed at all.
        ''' </summary>
        ReadOnly Property AddMeetToMenuField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 523
                    Case "WARBAND:  Native 1.134" : Return 523
                    ' From here through the WF&S labels the value is -1, although
                    ' AddMeetToMenuText still returns a full string for these same labels.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1
                    Case "WF&S:  Native 1.143  (default)" : Return -1
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                    ' M&B Native 1.011 is the only non-Warband label with a value other than -1 in
                    ' this table.
                    Case "M&B:  Native 1.011  (default)" : Return 470
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns a fixed text block for the selected mod. Unlike the integer lookups it has a
        ''' Case Else, so an unknown label yields an empty string rather than a default number. Each
        ''' block starts with a leading space and the token mno_village_elder_meeting, and ends with
        ''' a period followed by a space.
        ''' </summary>
        ReadOnly Property AddMeetToMenuText() As String
            Get
                Select Case frmMain.modType
                    ' The labels from here through WF&S 1.138 - 1.139 return identical strings, so
                    ' a change to that text must be repeated on each of those sixteen lines to
                    ' keep them the same.
                    Case "WARBAND:  Native 1.143  (default)" : Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Native 1.134" : Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  1257 AD 0.95pre10" : Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Brytenwalda 1.332" : Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Brytenwalda 1.335" : Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Brytenwalda 1.36" : Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Custom Commander 1.326" : Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Diplomacy 3.3.2" : Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WF&S:  Native 1.143  (default)" : Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WF&S:  Native 1.138 - 1.139" : Return " mno_village_elder_meeting  3 2147484189 3 144115188075856213 35 2 2147484189 3 144115188075856213 35 1 2147484209 3 144115188075856213 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    ' The M&B string differs from the others in some of its numeric tokens and has
                    ' one space instead of two before the closing period, so it cannot be produced
                    ' by copying the Warband text.
                    Case "M&B:  Native 1.011  (default)" : Return " mno_village_elder_meeting  3 2147484189 3 144115188075856056 35 2 2147484189 3 144115188075856056 35 1 2147484209 3 144115188075856056 39 1  Meet_with_the_Village_Elder.  12 4 0 1 1 936748722493063394 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856056 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0 . "
                    ' Any unlisted label ends up here and yields "" rather than Nothing, so the
                    ' result can be tested for emptiness without a null check.
                    Case Else : Return ""
                End Select
            End Get
        End Property
    End Structure

    Partial Structure _QuestsMayor
        ''' <summary>
        ''' Fields declared with Dim inside a Structure are Public. As members of a value type, they
        ''' are copied along with any copy of the enclosing _QuestsMayor value, and the String
        ''' fields hold Nothing until assigned.
        ''' </summary>
        Dim DeliverWineToTown As String
        Dim TroublesomeBandits As String
        Dim KidnappedGirl As String
        Dim MoveCattle As String
        Dim PersuadePeace As String
        Dim DealWithLooters As String
        Dim DealWithNightBandits As String
        Dim AddMeetToMenu As String
        ''' <summary>
        ''' Starts as False like any Boolean field and is the only non-String member of
        ''' _QuestsMayor; nothing within this structure sets it.
        ''' </summary>
        Dim AddMeetToMenuAdded As Boolean
    End Structure

End Class
End Namespace
