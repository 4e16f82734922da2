' Returns fixed strings of space-separated integers chosen by the label held in frmMain.modType,
' one string per read-only property, with the properties grouped into two nested structures that
' LineID exposes as public fields. Every getter runs its own Select Case over the same seventeen
' labels and returns the literal for the matching label, or frmMain.dummyString when none matches.
' Nothing is cached: each access reads frmMain.modType again, so the label must be set before a
' property is read. Supporting a new label means adding a Case to every property, since a property
' lacking it silently falls back to dummyString.
Namespace TweakMB
''' <summary>
''' Carries no state of its own beyond the two structure fields. Both are value types left at their
''' default value, which is enough because no getter reads instance data, so a new LineID can be
''' used at once without setup.
''' </summary>
Public Class LineID

    ''' <summary>
    ''' Value-type field: instance.SimpleTriggers.Eating works on the default value. Copying the
    ''' field copies the structure, which cannot change any result because the getters depend only
    ''' on frmMain.modType.
    ''' </summary>
    Public SimpleTriggers As _SimpleTriggers
    ''' <summary>
    ''' Every property here follows one pattern: a Select Case on frmMain.modType with one Case per
    ''' label in a fixed order, fourteen labels in the first block, then two, then one. Labels are
    ''' counted below by that position, one to seventeen. Most Cases return a literal whose first
    ''' and last characters are spaces. If a caller searches for such a string inside larger text,
    ''' those spaces mean it can only match where whole tokens line up, not inside a longer number
    ''' that ends or begins with the same digits.
    ''' </summary>
    Public Structure _SimpleTriggers
        Public _Eating As String
        Public _LordEscapeRates As String
        Public _BanditSpawnTime As String
        Public _PayTroops As String
        Public _LordRansomTimer As String
        Public _FiefIncome As String
        Public _BookRead As String
        Public _MillProsperity As String
        Public _SchoolRelation As String
        Public _FarmerProsperity As String
        Public _TournamentFrequency As String

        ''' <summary>
        ''' Example: with frmMain.modType equal to the first label, the Select Case stops at the
        ''' first Case and returns " 48 31 2 144115188075856283 0 ". Labels two to four return that
        ''' same value. Labels five to fourteen return longer strings that add tokens and may change
        ''' the leading token (57, 78, 87 or 48), and the seventh also changes the fourth token. An
        ''' entry therefore has to be copied whole rather than assembled from another label's entry.
        ''' </summary>
        Public ReadOnly Property Eating() As String
            Get

                ' Case matching compares whole strings. The label must equal the listed text
                ' exactly, including the two spaces after the colon and any parenthesised suffix,
                ' and letter case is handled according to the project's Option Compare setting.
                Select Case frmMain.modType

                    ' Labels one to four share one value, yet each keeps its own Case. Any one of
                    ' them can then be given a different string without affecting the others.
                    Case ("WARBAND:  Native 1.143  (default)") : Return " 48 31 2 144115188075856283 0 "
                    Case ("WARBAND:  Native 1.134") : Return " 48 31 2 144115188075856283 0 "
                    Case ("WARBAND:  1257 AD 0.95pre10") : Return " 48 31 2 144115188075856283 0 "
                    Case ("WARBAND:  Brytenwalda 1.332") : Return " 48 31 2 144115188075856283 0 "
                    Case ("WARBAND:  Brytenwalda 1.335") : Return " 57 31 2 144115188075856283 0 1650 2 1224979098644774912 648518346341351424 "
                    Case ("WARBAND:  Brytenwalda 1.36") : Return " 57 31 2 144115188075856283 0 1650 2 1224979098644774912 648518346341351424 "
                    ' The seventh label is the only one here that starts with 78 and uses …342 as
                    ' its fourth token. Apart from those two tokens, it equals the long value of
                    ' the eighth and eleventh to fourteenth labels.
                    Case ("WARBAND:  Custom Commander 1.326") : Return " 78 31 2 144115188075856342 0 1650 2 1224979098644774912 648518346341351424 2133 2 1224979098644774913 0 "
                    Case ("WARBAND:  Diplomacy 3.3.2") : Return " 48 31 2 144115188075856283 0 1650 2 1224979098644774912 648518346341351424 2133 2 1224979098644774913 0 "
                    Case ("WARBAND:  Floris Mod Pack 2.30") : Return " 87 31 2 144115188075856283 0 1650 2 1224979098644774912 648518346341351424 2133 2 1224979098644774913 0 "
                    Case ("WARBAND:  Floris Mod Pack 2.40") : Return " 87 31 2 144115188075856283 0 1650 2 1224979098644774912 648518346341351424 2133 2 1224979098644774913 0 "
                    Case ("WARBAND:  Prophesy of Pendor 3.204") : Return " 48 31 2 144115188075856283 0 1650 2 1224979098644774912 648518346341351424 2133 2 1224979098644774913 0 "
                    Case ("WARBAND:  Prophesy of Pendor 3.205") : Return " 48 31 2 144115188075856283 0 1650 2 1224979098644774912 648518346341351424 2133 2 1224979098644774913 0 "
                    Case ("WARBAND:  Prophesy of Pendor 3.3 - 3.301") : Return " 48 31 2 144115188075856283 0 1650 2 1224979098644774912 648518346341351424 2133 2 1224979098644774913 0 "
                    Case ("WARBAND:  Prophesy of Pendor 3.41") : Return " 48 31 2 144115188075856283 0 1650 2 1224979098644774912 648518346341351424 2133 2 1224979098644774913 0 "

                    ' The two labels of this block return the same four-token value. It shares
                    ' none of the leading tokens used by the first block.
                    Case ("WF&S:  Native 1.143  (default)") : Return " 1 1 1 936748722493063866 "
                    Case ("WF&S:  Native 1.138 - 1.139") : Return " 1 1 1 936748722493063866 "
                    ' The last label returns only " 37 31 2 ", the shortest Eating value.
                    Case ("M&B:  Native 1.011  (default)") : Return " 37 31 2 "
                    ' Reached for any label not listed above. dummyString is returned as is, so a
                    ' caller cannot tell an unknown label from a listed one whose property
                    ' explicitly returns dummyString.
                    Case Else
                        Return frmMain.dummyString

                End Select

            End Get
        End Property

        ''' <summary>
        ''' The first two labels and the last return the bare " 9 1 3 ". Labels three and seven to
        ''' sixteen extend that same prefix with two more tokens, the first of which varies by
        ''' label. Because " 9 1 3 " is the leading part of those longer values, a substring search
        ''' for the short form would also succeed on text containing a long form.
        ''' </summary>
        Public ReadOnly Property LordEscapeRates() As String
            Get
                Select Case frmMain.modType

                    Case ("WARBAND:  Native 1.143  (default)") : Return " 9 1 3 "
                    Case ("WARBAND:  Native 1.134") : Return " 9 1 3 "
                    Case ("WARBAND:  1257 AD 0.95pre10") : Return " 9 1 3 936748722493063623 648518346341351424 "
                    ' Labels four to six share this value, which begins differently from every
                    ' other LordEscapeRates entry. Its last token, 360287970189639680, replaces
                    ' the 648518346341351424 that ends the other extended entries.
                    Case ("WARBAND:  Brytenwalda 1.332") : Return " 16 2133 2 1224979098644774912 360287970189639680 "
                    Case ("WARBAND:  Brytenwalda 1.335") : Return " 16 2133 2 1224979098644774912 360287970189639680 "
                    Case ("WARBAND:  Brytenwalda 1.36") : Return " 16 2133 2 1224979098644774912 360287970189639680 "
                    Case ("WARBAND:  Custom Commander 1.326") : Return " 9 1 3 936748722493063620 648518346341351424 "
                    Case ("WARBAND:  Diplomacy 3.3.2") : Return " 9 1 3 936748722493063621 648518346341351424 "
                    Case ("WARBAND:  Floris Mod Pack 2.30") : Return " 9 1 3 936748722493063622 648518346341351424 "
                    Case ("WARBAND:  Floris Mod Pack 2.40") : Return " 9 1 3 936748722493063624 648518346341351424 "
                    Case ("WARBAND:  Prophesy of Pendor 3.204") : Return " 9 1 3 936748722493063637 648518346341351424 "
                    Case ("WARBAND:  Prophesy of Pendor 3.205") : Return " 9 1 3 936748722493063637 648518346341351424 "
                    Case ("WARBAND:  Prophesy of Pendor 3.3 - 3.301") : Return " 9 1 3 936748722493063638 648518346341351424 "
                    Case ("WARBAND:  Prophesy of Pendor 3.41") : Return " 9 1 3 936748722493063638 648518346341351424 "

                    Case ("WF&S:  Native 1.143  (default)") : Return " 9 1 3 936748722493063606 648518346341351424 "
                    Case ("WF&S:  Native 1.138 - 1.139") : Return " 9 1 3 936748722493063606 648518346341351424 "
                    Case ("M&B:  Native 1.011  (default)") : Return " 9 1 3 "
                    Case Else
                        Return frmMain.dummyString

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every value has four tokens: three small ones and a large final one. The final token
        ''' varies with the label, for example …588 for the first two labels, …593 for labels five
        ''' and six and …455 for the last label.
        ''' </summary>
        Public ReadOnly Property BanditSpawnTime() As String
            Get
                Select Case frmMain.modType

                    Case ("WARBAND:  Native 1.143  (default)") : Return " 1 1 1 936748722493063588 "
                    Case ("WARBAND:  Native 1.134") : Return " 1 1 1 936748722493063588 "
                    ' The third label is the only one whose leading token is 3 instead of 1. Its
                    ' final token (…591) also differs from that of the first two labels.
                    Case ("WARBAND:  1257 AD 0.95pre10") : Return " 3 1 1 936748722493063591 "
                    Case ("WARBAND:  Brytenwalda 1.332") : Return " 1 1 1 936748722493063592 "
                    Case ("WARBAND:  Brytenwalda 1.335") : Return " 1 1 1 936748722493063593 "
                    Case ("WARBAND:  Brytenwalda 1.36") : Return " 1 1 1 936748722493063593 "
                    Case ("WARBAND:  Custom Commander 1.326") : Return " 1 1 1 936748722493063588 "
                    Case ("WARBAND:  Diplomacy 3.3.2") : Return " 1 1 1 936748722493063589 "
                    Case ("WARBAND:  Floris Mod Pack 2.30") : Return " 1 1 1 936748722493063589 "
                    Case ("WARBAND:  Floris Mod Pack 2.40") : Return " 1 1 1 936748722493063591 "
                    Case ("WARBAND:  Prophesy of Pendor 3.204") : Return " 1 1 1 936748722493063588 "
                    Case ("WARBAND:  Prophesy of Pendor 3.205") : Return " 1 1 1 936748722493063588 "
                    Case ("WARBAND:  Prophesy of Pendor 3.3 - 3.301") : Return " 1 1 1 936748722493063588 "
                    Case ("WARBAND:  Prophesy of Pendor 3.41") : Return " 1 1 1 936748722493063588 "

                    Case ("WF&S:  Native 1.143  (default)") : Return " 1 1 1 936748722493063588 "
                    Case ("WF&S:  Native 1.138 - 1.139") : Return " 1 1 1 936748722493063588 "
                    Case ("M&B:  Native 1.011  (default)") : Return " 1 1 1 936748722493063455 "
                    Case Else
                        Return frmMain.dummyString

                End Select

            End Get
        End Property

        ''' <summary>
        ''' The most varied property: the leading token takes the values 7, 8, 9, 10, 12, 13 and 62,
        ''' and the strings differ in length as well as content. Labels one, two and sixteen return
        ''' identical values. The fifteenth label, in the same block as the sixteenth, returns a
        ''' different value beginning " 8 1 1 ", so the two labels of that block cannot share one
        ''' Case.
        ''' </summary>
        Public ReadOnly Property PayTroops() As String
            Get
                Select Case frmMain.modType

                    Case ("WARBAND:  Native 1.143  (default)") : Return " 7 2133 2 144115188075856165 0 2133 2 144115188075856166 15 "
                    Case ("WARBAND:  Native 1.134") : Return " 7 2133 2 144115188075856165 0 2133 2 144115188075856166 15 "
                    ' The third label's value is the first label's value with its leading token
                    ' changed to 12 and one more group beginning 2133 2 appended.
                    Case ("WARBAND:  1257 AD 0.95pre10") : Return " 12 2133 2 144115188075856165 0 2133 2 144115188075856166 15 2133 2 144115188075856167 1 "
                    Case ("WARBAND:  Brytenwalda 1.332") : Return " 10 2270 1 144115188075857509 2105 2 144115188075857509 168 2133 2 144115188075856165 0 2133 2 144115188075856166 15 "
                    Case ("WARBAND:  Brytenwalda 1.335") : Return " 10 2270 1 144115188075857509 2105 2 144115188075857509 168 2133 2 144115188075856165 0 2133 2 144115188075856166 15 "
                    Case ("WARBAND:  Brytenwalda 1.36") : Return " 10 2270 1 144115188075857509 2105 2 144115188075857509 168 2133 2 144115188075856165 0 2133 2 144115188075856166 15 "
                    ' Labels four to ten open with the same 2270 1 … 2105 2 … 168 layout. In each,
                    ' one large token appears twice, and that token differs between labels. The
                    ' seventh label then ends with a 2340 group, labels nine and ten add a 1669
                    ' group after theirs, and labels four to six and eight end with two 2133
                    ' groups.
                    Case ("WARBAND:  Custom Commander 1.326") : Return " 9 2270 1 144115188075857077 2105 2 144115188075857077 168 2340 2 1 144115188075857077 "
                    Case ("WARBAND:  Diplomacy 3.3.2") : Return " 13 2270 1 144115188075857124 2105 2 144115188075857124 168 2133 2 144115188075856165 0 2133 2 144115188075856166 15 "
                    Case ("WARBAND:  Floris Mod Pack 2.30") : Return " 13 2270 1 144115188075857086 2105 2 144115188075857086 168 2340 2 1 144115188075857086 1669 2 648518346341351627 1 "
                    Case ("WARBAND:  Floris Mod Pack 2.40") : Return " 13 2270 1 144115188075857086 2105 2 144115188075857086 168 2340 2 1 144115188075857086 1669 2 648518346341351627 1 "
                    ' Labels eleven to fourteen use a layout of their own, starting 62 1 1. Eleven
                    ' and twelve differ from thirteen and fourteen only by a one-step shift in
                    ' each large token: …589 vs …590, …594 vs …595, …601 vs …602 and …602 vs …603.
                    Case ("WARBAND:  Prophesy of Pendor 3.204") : Return " 62 1 1 936748722493063589 1 2 936748722493063594 0 1 2 936748722493063601 0 1 1 936748722493063602 "
                    Case ("WARBAND:  Prophesy of Pendor 3.205") : Return " 62 1 1 936748722493063589 1 2 936748722493063594 0 1 2 936748722493063601 0 1 1 936748722493063602 "
                    Case ("WARBAND:  Prophesy of Pendor 3.3 - 3.301") : Return " 62 1 1 936748722493063590 1 2 936748722493063595 0 1 2 936748722493063602 0 1 1 936748722493063603 "
                    Case ("WARBAND:  Prophesy of Pendor 3.41") : Return " 62 1 1 936748722493063590 1 2 936748722493063595 0 1 2 936748722493063602 0 1 1 936748722493063603 "

                    Case ("WF&S:  Native 1.143  (default)") : Return " 8 1 1 936748722493063394 2133 2 1224979098644774912 72057594037927936 "
                    Case ("WF&S:  Native 1.138 - 1.139") : Return " 7 2133 2 144115188075856165 0 2133 2 144115188075856166 15 "
                    Case ("M&B:  Native 1.011  (default)") : Return " 8 1 1 936748722493063285 2133 "
                    Case Else
                        Return frmMain.dummyString

                End Select

            End Get
        End Property

        ''' <summary>
        ''' Every value starts with the same three tokens, 10 2147483679 2, followed by a large
        ''' token that is …046 for most labels. Values come in three lengths: four tokens (labels
        ''' one, two, sixteen and seventeen), nine tokens (labels three to six and fifteen) and
        ''' thirteen tokens (labels seven to fourteen). Each longer form extends the layout of the
        ''' shorter one.
        ''' </summary>
        Public ReadOnly Property LordRansomTimer() As String
            Get
                Select Case frmMain.modType

                    Case ("WARBAND:  Native 1.143  (default)") : Return " 10 2147483679 2 144115188075856046 "
                    Case ("WARBAND:  Native 1.134") : Return " 10 2147483679 2 144115188075856046 "
                    Case ("WARBAND:  1257 AD 0.95pre10") : Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063615 648518346341351424 "
                    Case ("WARBAND:  Brytenwalda 1.332") : Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063618 648518346341351424 "
                    Case ("WARBAND:  Brytenwalda 1.335") : Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063619 648518346341351424 "
                    Case ("WARBAND:  Brytenwalda 1.36") : Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063619 648518346341351424 "
                    ' The seventh label is the only one in the first block whose fourth token is
                    ' not …046.
                    Case ("WARBAND:  Custom Commander 1.326") : Return " 10 2147483679 2 144115188075856091 1 1 2 936748722493063612 648518346341351424 31 2 72057594037927936 0 "
                    Case ("WARBAND:  Diplomacy 3.3.2") : Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063613 648518346341351424 31 2 72057594037927936 0 "
                    Case ("WARBAND:  Floris Mod Pack 2.30") : Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063614 648518346341351424 31 2 72057594037927936 0 "
                    Case ("WARBAND:  Floris Mod Pack 2.40") : Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063616 648518346341351424 31 2 72057594037927936 0 "
                    Case ("WARBAND:  Prophesy of Pendor 3.204") : Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063629 648518346341351424 31 2 72057594037927936 0 "
                    Case ("WARBAND:  Prophesy of Pendor 3.205") : Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063629 648518346341351424 31 2 72057594037927936 0 "
                    Case ("WARBAND:  Prophesy of Pendor 3.3 - 3.301") : Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063630 648518346341351424 31 2 72057594037927936 0 "
                    Case ("WARBAND:  Prophesy of Pendor 3.41") : Return " 10 2147483679 2 144115188075856046 1 1 2 936748722493063630 648518346341351424 31 2 72057594037927936 0 "

                    ' The fifteenth and seventeenth labels also have their own fourth tokens (…994
                    ' and …924). Of the last three labels, only the sixteenth matches the first
                    ' label exactly.
                    Case ("WF&S:  Native 1.143  (default)") : Return " 10 2147483679 2 144115188075855994 1 1 2 936748722493063598 648518346341351424 "
                    Case ("WF&S:  Native 1.138 - 1.139") : Return " 10 2147483679 2 144115188075856046 "
                    Case ("M&B:  Native 1.011  (default)") : Return " 10 2147483679 2 144115188075855924 "
                    Case Else
                        Return frmMain.dummyString

                End Select

            End Get
        End Property

        ''' <summary>
        ''' The leading token varies by label (50, 206, 124, 57 or 41), while the next three tokens
        ''' stay the same for every listed value. Labels one, two, fifteen and sixteen use a short
        ''' six-token form, and the other listed labels append a further group ending 7 0. The last
        ''' label returns dummyString explicitly, so for FiefIncome it gives the same result as an
        ''' unknown label.
        ''' </summary>
        Public ReadOnly Property FiefIncome() As String
            Get
                Select Case frmMain.modType

                    Case ("WARBAND:  Native 1.143  (default)") : Return " 50 6 3 1224979098644774912 648518346341351445 648518346341351625 "
                    Case ("WARBAND:  Native 1.134") : Return " 50 6 3 1224979098644774912 648518346341351445 648518346341351625 "
                    ' The third label has its own sixth token (…2074). Labels four to six are the
                    ' only ones whose fifth token is …447 rather than …445, and they use …776 in
                    ' sixth place.
                    Case ("WARBAND:  1257 AD 0.95pre10") : Return " 50 6 3 1224979098644774912 648518346341351445 648518346341352074 4 0 561 3 1224979098644774912 7 0 "
                    Case ("WARBAND:  Brytenwalda 1.332") : Return " 206 6 3 1224979098644774912 648518346341351447 648518346341351776 4 0 561 3 1224979098644774912 7 0 "
                    Case ("WARBAND:  Brytenwalda 1.335") : Return " 206 6 3 1224979098644774912 648518346341351447 648518346341351776 4 0 561 3 1224979098644774912 7 0 "
                    Case ("WARBAND:  Brytenwalda 1.36") : Return " 206 6 3 1224979098644774912 648518346341351447 648518346341351776 4 0 561 3 1224979098644774912 7 0 "
                    Case ("WARBAND:  Custom Commander 1.326") : Return " 50 6 3 1224979098644774912 648518346341351445 648518346341351625 4 0 561 3 1224979098644774912 7 0 "
                    Case ("WARBAND:  Diplomacy 3.3.2") : Return " 124 6 3 1224979098644774912 648518346341351445 648518346341351625 4 0 561 3 1224979098644774912 7 0 "
                    Case ("WARBAND:  Floris Mod Pack 2.30") : Return " 124 6 3 1224979098644774912 648518346341351445 648518346341351625 4 0 561 3 1224979098644774912 7 0 "
                    Case ("WARBAND:  Floris Mod Pack 2.40") : Return " 124 6 3 1224979098644774912 648518346341351445 648518346341351625 4 0 561 3 1224979098644774912 7 0 "
                    Case ("WARBAND:  Prophesy of Pendor 3.204") : Return " 57 6 3 1224979098644774912 648518346341351445 648518346341351593 4 0 561 3 1224979098644774912 7 0 "
                    Case ("WARBAND:  Prophesy of Pendor 3.205") : Return " 57 6 3 1224979098644774912 648518346341351445 648518346341351593 4 0 561 3 1224979098644774912 7 0 "
                    Case ("WARBAND:  Prophesy of Pendor 3.3 - 3.301") : Return " 57 6 3 1224979098644774912 648518346341351445 648518346341351593 4 0 561 3 1224979098644774912 7 0 "
                    Case ("WARBAND:  Prophesy of Pendor 3.41") : Return " 57 6 3 1224979098644774912 648518346341351445 648518346341351593 4 0 561 3 1224979098644774912 7 0 "

                    Case ("WF&S:  Native 1.143  (default)") : Return " 41 6 3 1224979098644774912 648518346341351445 648518346341351593 "
                    Case ("WF&S:  Native 1.138 - 1.139") : Return " 50 6 3 1224979098644774912 648518346341351445 648518346341351625 "
                    ' This is a listed label that gets the fallback value without reaching Case
                    ' Else.
                    Case ("M&B:  Native 1.011  (default)") : Return frmMain.dummyString

                    Case Else
                        Return frmMain.dummyString

                End Select

            End Get
        End Property

        ''' <summary>
        ''' Labels one to six and eight share a seven-token short form. Labels seven and nine to
        ''' fourteen append a group that starts 150 1 and ends 2, with leading token 65, 73 or 50.
        ''' The fifteenth label has a short form of its own (leading 46 and a different sixth
        ''' token), and the last two labels return dummyString explicitly.
        ''' </summary>
        Public ReadOnly Property BookRead() As String
            Get
                Select Case frmMain.modType

                    Case ("WARBAND:  Native 1.143  (default)") : Return " 50 2147483685 0 32 2 144115188075856179 0 "
                    Case ("WARBAND:  Native 1.134") : Return " 50 2147483685 0 32 2 144115188075856179 0 "
                    Case ("WARBAND:  1257 AD 0.95pre10") : Return " 50 2147483685 0 32 2 144115188075856179 0 "
                    Case ("WARBAND:  Brytenwalda 1.332") : Return " 50 2147483685 0 32 2 144115188075856179 0 "
                    Case ("WARBAND:  Brytenwalda 1.335") : Return " 50 2147483685 0 32 2 144115188075856179 0 "
                    Case ("WARBAND:  Brytenwalda 1.36") : Return " 50 2147483685 0 32 2 144115188075856179 0 "
                    ' The seventh label uses its own large token (…235) in both places where the
                    ' other long forms use …179.
                    Case ("WARBAND:  Custom Commander 1.326") : Return " 65 2147483685 0 32 2 144115188075856235 0 150 1 144115188075856235 2172 3 1224979098644774912 360287970189639680 2 "
                    Case ("WARBAND:  Diplomacy 3.3.2") : Return " 50 2147483685 0 32 2 144115188075856179 0 "
                    Case ("WARBAND:  Floris Mod Pack 2.30") : Return " 73 2147483685 0 32 2 144115188075856179 0 150 1 144115188075856179 2172 3 1224979098644774912 360287970189639680 2 "
                    Case ("WARBAND:  Floris Mod Pack 2.40") : Return " 73 2147483685 0 32 2 144115188075856179 0 150 1 144115188075856179 2172 3 1224979098644774912 360287970189639680 2 "
                    Case ("WARBAND:  Prophesy of Pendor 3.204") : Return " 50 2147483685 0 32 2 144115188075856179 0 150 1 144115188075856179 2172 3 1224979098644774912 360287970189639680 2 "
                    Case ("WARBAND:  Prophesy of Pendor 3.205") : Return " 50 2147483685 0 32 2 144115188075856179 0 150 1 144115188075856179 2172 3 1224979098644774912 360287970189639680 2 "
                    Case ("WARBAND:  Prophesy of Pendor 3.3 - 3.301") : Return " 50 2147483685 0 32 2 144115188075856179 0 150 1 144115188075856179 2172 3 1224979098644774912 360287970189639680 2 "
                    Case ("WARBAND:  Prophesy of Pendor 3.41") : Return " 50 2147483685 0 32 2 144115188075856179 0 150 1 144115188075856179 2172 3 1224979098644774912 360287970189639680 2 "

                    Case ("WF&S:  Native 1.143  (default)") : Return " 46 2147483685 0 32 2 144115188075856143 0 "
                    ' Both remaining listed labels give the same result as Case Else.
                    Case ("WF&S:  Native 1.138 - 1.139") : Return frmMain.dummyString
                    Case ("M&B:  Native 1.011  (default)") : Return frmMain.dummyString
                    Case Else
                        Return frmMain.dummyString

                End Select

            End Get
        End Property

        ''' <summary>
        ''' Labels one to three, eight, fifteen and sixteen use a five-token short form, and the
        ''' last label uses a variant that differs only in its final token. The other labels add a
        ''' sixth large token and a group that starts 521 3 and ends 124. Labels eleven to fourteen
        ''' also change the leading token from 20 to 16.
        ''' </summary>
        Public ReadOnly Property MillProsperity() As String
            Get
                Select Case frmMain.modType

                    Case ("WARBAND:  Native 1.143  (default)") : Return " 20 6 3 1224979098644774912 648518346341351445 "
                    Case ("WARBAND:  Native 1.134") : Return " 20 6 3 1224979098644774912 648518346341351445 "
                    Case ("WARBAND:  1257 AD 0.95pre10") : Return " 20 6 3 1224979098644774912 648518346341351445 "
                    Case ("WARBAND:  Brytenwalda 1.332") : Return " 20 6 3 1224979098644774912 648518346341351447 648518346341351776 521 3 1224979098644774913 1224979098644774912 124 "
                    Case ("WARBAND:  Brytenwalda 1.335") : Return " 20 6 3 1224979098644774912 648518346341351447 648518346341351776 521 3 1224979098644774913 1224979098644774912 124 "
                    Case ("WARBAND:  Brytenwalda 1.36") : Return " 20 6 3 1224979098644774912 648518346341351447 648518346341351776 521 3 1224979098644774913 1224979098644774912 124 "
                    Case ("WARBAND:  Custom Commander 1.326") : Return " 20 6 3 1224979098644774912 648518346341351445 648518346341351625 521 3 1224979098644774913 1224979098644774912 124 "
                    Case ("WARBAND:  Diplomacy 3.3.2") : Return " 20 6 3 1224979098644774912 648518346341351445 "
                    Case ("WARBAND:  Floris Mod Pack 2.30") : Return " 20 6 3 1224979098644774912 648518346341351445 648518346341351625 521 3 1224979098644774913 1224979098644774912 124 "
                    Case ("WARBAND:  Floris Mod Pack 2.40") : Return " 20 6 3 1224979098644774912 648518346341351445 648518346341351625 521 3 1224979098644774913 1224979098644774912 124 "
                    Case ("WARBAND:  Prophesy of Pendor 3.204") : Return " 16 6 3 1224979098644774912 648518346341351445 648518346341351593 521 3 1224979098644774913 1224979098644774912 124 "
                    Case ("WARBAND:  Prophesy of Pendor 3.205") : Return " 16 6 3 1224979098644774912 648518346341351445 648518346341351593 521 3 1224979098644774913 1224979098644774912 124 "
                    Case ("WARBAND:  Prophesy of Pendor 3.3 - 3.301") : Return " 16 6 3 1224979098644774912 648518346341351445 648518346341351593 521 3 1224979098644774913 1224979098644774912 124 "
                    Case ("WARBAND:  Prophesy of Pendor 3.41") : Return " 16 6 3 1224979098644774912 648518346341351445 648518346341351593 521 3 1224979098644774913 1224979098644774912 124 "

                    Case ("WF&S:  Native 1.143  (default)") : Return " 20 6 3 1224979098644774912 648518346341351445 "
                    Case ("WF&S:  Native 1.138 - 1.139") : Return " 20 6 3 1224979098644774912 648518346341351445 "
                    Case ("M&B:  Native 1.011  (default)") : Return " 20 6 3 1224979098644774912 648518346341351443 "
                    Case Else
                        Return frmMain.dummyString

                End Select
            End Get
        End Property

        ''' <summary>
        ''' After the leading token, every value continues with 6 3 1224979098644774912. The leading
        ''' token is 8, except for the fifteenth and last labels, where it is 7. Labels four to
        ''' seven and nine to fourteen append a 541 3 group ending 360287970189639680. The third and
        ''' fifteenth labels instead have just one extra sixth token.
        ''' </summary>
        Public ReadOnly Property SchoolRelation() As String
            Get
                Select Case frmMain.modType

                    Case ("WARBAND:  Native 1.143  (default)") : Return " 8 6 3 1224979098644774912 648518346341351515 "
                    Case ("WARBAND:  Native 1.134") : Return " 8 6 3 1224979098644774912 648518346341351515 "
                    Case ("WARBAND:  1257 AD 0.95pre10") : Return " 8 6 3 1224979098644774912 648518346341351712 648518346341352074 "
                    Case ("WARBAND:  Brytenwalda 1.332") : Return " 8 6 3 1224979098644774912 648518346341351564 648518346341351776 541 3 1224979098644774912 7 360287970189639680 "
                    Case ("WARBAND:  Brytenwalda 1.335") : Return " 8 6 3 1224979098644774912 648518346341351564 648518346341351776 541 3 1224979098644774912 7 360287970189639680 "
                    Case ("WARBAND:  Brytenwalda 1.36") : Return " 8 6 3 1224979098644774912 648518346341351564 648518346341351776 541 3 1224979098644774912 7 360287970189639680 "
                    Case ("WARBAND:  Custom Commander 1.326") : Return " 8 6 3 1224979098644774912 648518346341351515 648518346341351625 541 3 1224979098644774912 7 360287970189639680 "
                    Case ("WARBAND:  Diplomacy 3.3.2") : Return " 8 6 3 1224979098644774912 648518346341351515 "
                    Case ("WARBAND:  Floris Mod Pack 2.30") : Return " 8 6 3 1224979098644774912 648518346341351515 648518346341351625 541 3 1224979098644774912 7 360287970189639680 "
                    Case ("WARBAND:  Floris Mod Pack 2.40") : Return " 8 6 3 1224979098644774912 648518346341351515 648518346341351625 541 3 1224979098644774912 7 360287970189639680 "
                    Case ("WARBAND:  Prophesy of Pendor 3.204") : Return " 8 6 3 1224979098644774912 648518346341351503 648518346341351593 541 3 1224979098644774912 7 360287970189639680 "
                    Case ("WARBAND:  Prophesy of Pendor 3.205") : Return " 8 6 3 1224979098644774912 648518346341351503 648518346341351593 541 3 1224979098644774912 7 360287970189639680 "
                    Case ("WARBAND:  Prophesy of Pendor 3.3 - 3.301") : Return " 8 6 3 1224979098644774912 648518346341351503 648518346341351593 541 3 1224979098644774912 7 360287970189639680 "
                    Case ("WARBAND:  Prophesy of Pendor 3.41") : Return " 8 6 3 1224979098644774912 648518346341351503 648518346341351593 541 3 1224979098644774912 7 360287970189639680 "

                    Case ("WF&S:  Native 1.143  (default)") : Return " 7 6 3 1224979098644774912 648518346341351503 648518346341351593 "
                    Case ("WF&S:  Native 1.138 - 1.139") : Return " 8 6 3 1224979098644774912 648518346341351515 "
                    Case ("M&B:  Native 1.011  (default)") : Return " 7 6 3 1224979098644774912 648518346341351501 "
                    Case Else
                        Return frmMain.dummyString
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every value has the same eight tokens after its leading one. Labels four and seven to
        ''' fourteen add a trailing 131 1 1224979098644774912 group. The leading token is not tied
        ''' to length: labels five and six use 70 with the short form, while label four uses 66 with
        ''' the long one.
        ''' </summary>
        Public ReadOnly Property FarmerProsperity() As String
            Get

                Select Case frmMain.modType

                    Case ("WARBAND:  Native 1.143  (default)") : Return " 62 11 1 1224979098644774912 541 3 1224979098644774912 0 15 "
                    Case ("WARBAND:  Native 1.134") : Return " 62 11 1 1224979098644774912 541 3 1224979098644774912 0 15 "
                    Case ("WARBAND:  1257 AD 0.95pre10") : Return " 62 11 1 1224979098644774912 541 3 1224979098644774912 0 15 "
                    Case ("WARBAND:  Brytenwalda 1.332") : Return " 66 11 1 1224979098644774912 541 3 1224979098644774912 0 15 131 1 1224979098644774912 "
                    Case ("WARBAND:  Brytenwalda 1.335") : Return " 70 11 1 1224979098644774912 541 3 1224979098644774912 0 15 "
                    Case ("WARBAND:  Brytenwalda 1.36") : Return " 70 11 1 1224979098644774912 541 3 1224979098644774912 0 15 "
                    Case ("WARBAND:  Custom Commander 1.326") : Return " 62 11 1 1224979098644774912 541 3 1224979098644774912 0 15 131 1 1224979098644774912 "
                    Case ("WARBAND:  Diplomacy 3.3.2") : Return " 66 11 1 1224979098644774912 541 3 1224979098644774912 0 15 131 1 1224979098644774912 "
                    Case ("WARBAND:  Floris Mod Pack 2.30") : Return " 66 11 1 1224979098644774912 541 3 1224979098644774912 0 15 131 1 1224979098644774912 "
                    Case ("WARBAND:  Floris Mod Pack 2.40") : Return " 66 11 1 1224979098644774912 541 3 1224979098644774912 0 15 131 1 1224979098644774912 "
                    Case ("WARBAND:  Prophesy of Pendor 3.204") : Return " 62 11 1 1224979098644774912 541 3 1224979098644774912 0 15 131 1 1224979098644774912 "
                    Case ("WARBAND:  Prophesy of Pendor 3.205") : Return " 62 11 1 1224979098644774912 541 3 1224979098644774912 0 15 131 1 1224979098644774912 "
                    Case ("WARBAND:  Prophesy of Pendor 3.3 - 3.301") : Return " 62 11 1 1224979098644774912 541 3 1224979098644774912 0 15 131 1 1224979098644774912 "
                    Case ("WARBAND:  Prophesy of Pendor 3.41") : Return " 62 11 1 1224979098644774912 541 3 1224979098644774912 0 15 131 1 1224979098644774912 "

                    Case ("WF&S:  Native 1.143  (default)") : Return " 66 11 1 1224979098644774912 541 3 1224979098644774912 0 15 "
                    Case ("WF&S:  Native 1.138 - 1.139") : Return " 62 11 1 1224979098644774912 541 3 1224979098644774912 0 15 "
                    Case ("M&B:  Native 1.011  (default)") : Return " 66 11 1 1224979098644774912 541 3 1224979098644774912 0 15 "
                    Case Else
                        Return frmMain.dummyString

                End Select

            End Get
        End Property

        ''' <summary>
        ''' Only three tokens vary between labels. These are the leading one (102, but 130 for
        ''' labels eleven to fourteen and 95 for the last) and the final two large tokens.
        ''' Everything between them is the same for all listed labels.
        ''' </summary>
        Public ReadOnly Property TournamentFrequency() As String
            Get

                Select Case frmMain.modType

                    Case ("WARBAND:  Native 1.143  (default)") : Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351467 "
                    Case ("WARBAND:  Native 1.134") : Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351467 "
                    Case ("WARBAND:  1257 AD 0.95pre10") : Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351540 "
                    Case ("WARBAND:  Brytenwalda 1.332") : Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351447 648518346341351489 "
                    Case ("WARBAND:  Brytenwalda 1.335") : Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351447 648518346341351489 "
                    Case ("WARBAND:  Brytenwalda 1.36") : Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351447 648518346341351489 "
                    Case ("WARBAND:  Custom Commander 1.326") : Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351467 "
                    Case ("WARBAND:  Diplomacy 3.3.2") : Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351467 "
                    Case ("WARBAND:  Floris Mod Pack 2.30") : Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351467 "
                    Case ("WARBAND:  Floris Mod Pack 2.40") : Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351467 "
                    Case ("WARBAND:  Prophesy of Pendor 3.204") : Return " 130 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351463 "
                    Case ("WARBAND:  Prophesy of Pendor 3.205") : Return " 130 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351463 "
                    Case ("WARBAND:  Prophesy of Pendor 3.3 - 3.301") : Return " 130 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351463 "
                    Case ("WARBAND:  Prophesy of Pendor 3.41") : Return " 130 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351463 "

                    Case ("WF&S:  Native 1.143  (default)") : Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351467 "
                    Case ("WF&S:  Native 1.138 - 1.139") : Return " 102 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351445 648518346341351467 "
                    Case ("M&B:  Native 1.011  (default)") : Return " 95 2133 2 1224979098644774912 0 6 3 1224979098644774913 648518346341351443 648518346341351461 "
                    Case Else
                        Return frmMain.dummyString

                End Select

            End Get
        End Property


        ''' <summary>
        ''' Every value has three tokens: 1 1 followed by a large token. Most labels use …421,
        ''' labels four to six use …423, the eighth uses …422 and the last uses …311.
        ''' </summary>
        Public ReadOnly Property FactionColorSaveCompat() As String
            Get

                Select Case frmMain.modType

                    Case ("WARBAND:  Native 1.143  (default)") : Return " 1 1 936748722493063421 "
                    Case ("WARBAND:  Native 1.134") : Return " 1 1 936748722493063421 "
                    Case ("WARBAND:  1257 AD 0.95pre10") : Return " 1 1 936748722493063421 "
                    Case ("WARBAND:  Brytenwalda 1.332") : Return " 1 1 936748722493063423 "
                    Case ("WARBAND:  Brytenwalda 1.335") : Return " 1 1 936748722493063423 "
                    Case ("WARBAND:  Brytenwalda 1.36") : Return " 1 1 936748722493063423 "
                    Case ("WARBAND:  Custom Commander 1.326") : Return " 1 1 936748722493063421 "
                    Case ("WARBAND:  Diplomacy 3.3.2") : Return " 1 1 936748722493063422 "
                    Case ("WARBAND:  Floris Mod Pack 2.30") : Return " 1 1 936748722493063421 "
                    Case ("WARBAND:  Floris Mod Pack 2.40") : Return " 1 1 936748722493063421 "
                    Case ("WARBAND:  Prophesy of Pendor 3.204") : Return " 1 1 936748722493063421 "
                    Case ("WARBAND:  Prophesy of Pendor 3.205") : Return " 1 1 936748722493063421 "
                    Case ("WARBAND:  Prophesy of Pendor 3.3 - 3.301") : Return " 1 1 936748722493063421 "
                    Case ("WARBAND:  Prophesy of Pendor 3.41") : Return " 1 1 936748722493063421 "

                    Case ("WF&S:  Native 1.143  (default)") : Return " 1 1 936748722493063421 "
                    Case ("WF&S:  Native 1.138 - 1.139") : Return " 1 1 936748722493063421 "
                    Case ("M&B:  Native 1.011  (default)") : Return " 1 1 936748722493063311 "
                    Case Else
                        Return frmMain.dummyString

                End Select

            End Get
        End Property

        ''' <summary>
        ''' Uses two layouts. The first fourteen labels use 2320 2 51 with a large token that varies
        ''' by label and a trailing 4 0, led by 107, or by 100 for labels eleven to fourteen. The
        ''' last three labels use a different layout that starts 46 4 0 32 2.
        ''' </summary>
        Public ReadOnly Property CompanionManagement() As String
            Get
                Select Case frmMain.modType
                    Case ("WARBAND:  Native 1.143  (default)") : Return " 107 2320 2 51 216172782113786385 4 0 "
                    Case ("WARBAND:  Native 1.134") : Return " 107 2320 2 51 216172782113786385 4 0 "
                    Case ("WARBAND:  1257 AD 0.95pre10") : Return " 107 2320 2 51 216172782113786441 4 0 "
                    Case ("WARBAND:  Brytenwalda 1.332") : Return " 107 2320 2 51 216172782113786843 4 0 "
                    Case ("WARBAND:  Brytenwalda 1.335") : Return " 107 2320 2 51 216172782113786891 4 0 "
                    Case ("WARBAND:  Brytenwalda 1.36") : Return " 107 2320 2 51 216172782113786891 4 0 "
                    Case ("WARBAND:  Custom Commander 1.326") : Return " 107 2320 2 51 216172782113786383 4 0 "
                    Case ("WARBAND:  Diplomacy 3.3.2") : Return " 107 2320 2 51 216172782113786385 4 0 "
                    Case ("WARBAND:  Floris Mod Pack 2.30") : Return " 107 2320 2 51 216172782113786423 4 0 "
                    Case ("WARBAND:  Floris Mod Pack 2.40") : Return " 107 2320 2 51 216172782113786423 4 0 "
                    Case ("WARBAND:  Prophesy of Pendor 3.204") : Return " 100 2320 2 51 216172782113787998 4 0 "
                    Case ("WARBAND:  Prophesy of Pendor 3.205") : Return " 100 2320 2 51 216172782113787998 4 0 "
                    Case ("WARBAND:  Prophesy of Pendor 3.3 - 3.301") : Return " 100 2320 2 51 216172782113787998 4 0 "
                    Case ("WARBAND:  Prophesy of Pendor 3.41") : Return " 100 2320 2 51 216172782113787998 4 0 "

                    ' The fifteenth and sixteenth labels share one value, and the last label
                    ' differs from it only in the final token.
                    Case ("WF&S:  Native 1.143  (default)") : Return " 46 4 0 32 2 144115188075855891 "
                    Case ("WF&S:  Native 1.138 - 1.139") : Return " 46 4 0 32 2 144115188075855891 "

                    Case ("M&B:  Native 1.011  (default)") : Return " 46 4 0 32 2 144115188075855884 "
                    Case Else
                        Return frmMain.dummyString
                End Select

            End Get
        End Property

    End Structure

    ''' <summary>
    ''' Accessed the same way as SimpleTriggers: a structure left at its default value, whose
    ''' getters depend only on frmMain.modType.
    ''' </summary>
    Public Triggers As _Triggers
    ''' <summary>
    ''' Holds the merchant-named properties. Their values start with " 0  ", a zero followed by two
    ''' spaces, and share the tokens 1492 1 100 1490 1 150 after the second token.
    ''' </summary>
    Public Structure _Triggers
        ''' <summary>
        ''' VB requires every Structure to declare at least one instance field or event. The other
        ''' members here are all properties, so this Boolean fills that role.
        ''' </summary>
        Private filler As Boolean

        ''' <summary>
        ''' The double space after the leading 0 is part of the value, so it must be kept when
        ''' editing. A String.Split on single spaces would yield an empty token at that point. The
        ''' second token is 33 for most labels, 35 for eleven to fourteen and 31 for the last. A
        ''' trailing 700 appears only for labels three to seven and nine to fourteen.
        ''' </summary>
        Public ReadOnly Property MerchantGoods() As String
            Get
                Select Case frmMain.modType

                    Case ("WARBAND:  Native 1.143  (default)") : Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 "
                    Case ("WARBAND:  Native 1.134") : Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 "
                    Case ("WARBAND:  1257 AD 0.95pre10") : Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711796 700 "
                    Case ("WARBAND:  Brytenwalda 1.332") : Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711837 700 "
                    Case ("WARBAND:  Brytenwalda 1.335") : Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711837 700 "
                    Case ("WARBAND:  Brytenwalda 1.36") : Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711837 700 "
                    Case ("WARBAND:  Custom Commander 1.326") : Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711840 700 "
                    Case ("WARBAND:  Diplomacy 3.3.2") : Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 "
                    Case ("WARBAND:  Floris Mod Pack 2.30") : Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 700 "
                    ' The tenth label returns dummyString explicitly in all four properties of
                    ' this structure, although it has values in _SimpleTriggers.
                    Case ("WARBAND:  Floris Mod Pack 2.40") : Return frmMain.dummyString
                    Case ("WARBAND:  Prophesy of Pendor 3.204") : Return " 0  35 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 700 "
                    Case ("WARBAND:  Prophesy of Pendor 3.205") : Return " 0  35 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 700 "
                    Case ("WARBAND:  Prophesy of Pendor 3.3 - 3.301") : Return " 0  35 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 700 "
                    Case ("WARBAND:  Prophesy of Pendor 3.41") : Return " 0  35 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 700 "

                    Case ("WF&S:  Native 1.143  (default)") : Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 "
                    Case ("WF&S:  Native 1.138 - 1.139") : Return " 0  33 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711836 "
                    Case ("M&B:  Native 1.011  (default)") : Return " 0  31 1492 1 100 1490 1 150 1492 1 100 1493 2 288230376151711829 "
                    Case Else
                        Return frmMain.dummyString

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Most labels use 17 as the second token, followed by the group 6 3 72057594037927938 and
        ''' one or two large tokens. Labels eleven to fourteen instead use 42, with a group that
        ''' starts 1539 3 and ends 300. The last label uses 14.
        ''' </summary>
        Public ReadOnly Property MerchantArmor() As String
            Get
                Select Case frmMain.modType

                    Case ("WARBAND:  Native 1.143  (default)") : Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640236 "
                    Case ("WARBAND:  Native 1.134") : Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640236 "
                    Case ("WARBAND:  1257 AD 0.95pre10") : Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189641428 360287970189641523 "
                    Case ("WARBAND:  Brytenwalda 1.332") : Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640485 360287970189640527 "
                    Case ("WARBAND:  Brytenwalda 1.335") : Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640485 360287970189640527 "
                    Case ("WARBAND:  Brytenwalda 1.36") : Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640485 360287970189640527 "
                    Case ("WARBAND:  Custom Commander 1.326") : Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640285 360287970189640307 "
                    Case ("WARBAND:  Diplomacy 3.3.2") : Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640236 "
                    Case ("WARBAND:  Floris Mod Pack 2.30") : Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640237 360287970189640259 "
                    Case ("WARBAND:  Floris Mod Pack 2.40") : Return frmMain.dummyString
                    Case ("WARBAND:  Prophesy of Pendor 3.204") : Return " 0  42 1492 1 100 1490 1 150 1539 3 360287970189640584 360287970189639887 300 "
                    Case ("WARBAND:  Prophesy of Pendor 3.205") : Return " 0  42 1492 1 100 1490 1 150 1539 3 360287970189640584 360287970189639887 300 "
                    Case ("WARBAND:  Prophesy of Pendor 3.3 - 3.301") : Return " 0  42 1492 1 100 1490 1 150 1539 3 360287970189640584 360287970189639887 300 "
                    Case ("WARBAND:  Prophesy of Pendor 3.41") : Return " 0  42 1492 1 100 1490 1 150 1539 3 360287970189640584 360287970189639887 300 "

                    Case ("WF&S:  Native 1.143  (default)") : Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640236 "
                    Case ("WF&S:  Native 1.138 - 1.139") : Return " 0  17 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640236 "
                    Case ("M&B:  Native 1.011  (default)") : Return " 0  14 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640068 "
                    Case Else
                        Return frmMain.dummyString

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Shares MerchantArmor's common layout, with 22 as the second token (19 for the last
        ''' label). For labels three to seven and nine, the first of the two closing large tokens
        ''' equals the last token of the same label's MerchantArmor value, for example …527 for
        ''' labels four to six.
        ''' </summary>
        Public ReadOnly Property MerchantWeapons() As String
            Get
                Select Case frmMain.modType

                    Case ("WARBAND:  Native 1.143  (default)") : Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640258 "
                    Case ("WARBAND:  Native 1.134") : Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640258 "
                    Case ("WARBAND:  1257 AD 0.95pre10") : Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189641523 360287970189641618 "
                    Case ("WARBAND:  Brytenwalda 1.332") : Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640527 360287970189640569 "
                    Case ("WARBAND:  Brytenwalda 1.335") : Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640527 360287970189640569 "
                    Case ("WARBAND:  Brytenwalda 1.36") : Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640527 360287970189640569 "
                    Case ("WARBAND:  Custom Commander 1.326") : Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640307 360287970189640329 "
                    Case ("WARBAND:  Diplomacy 3.3.2") : Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640258 "
                    Case ("WARBAND:  Floris Mod Pack 2.30") : Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640259 360287970189640281 "
                    Case ("WARBAND:  Floris Mod Pack 2.40") : Return frmMain.dummyString
                    Case ("WARBAND:  Prophesy of Pendor 3.204") : Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640350 360287970189640368 "
                    Case ("WARBAND:  Prophesy of Pendor 3.205") : Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640350 360287970189640368 "
                    Case ("WARBAND:  Prophesy of Pendor 3.3 - 3.301") : Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640350 360287970189640368 "
                    Case ("WARBAND:  Prophesy of Pendor 3.41") : Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640350 360287970189640368 "

                    Case ("WF&S:  Native 1.143  (default)") : Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640258 "
                    Case ("WF&S:  Native 1.138 - 1.139") : Return " 0  22 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640258 "
                    Case ("M&B:  Native 1.011  (default)") : Return " 0  19 1492 1 100 1490 1 150 6 3 72057594037927938 360287970189640086 "
                    Case Else
                        Return frmMain.dummyString

                End Select
            End Get
        End Property

        ''' <summary>
        ''' The second token is 14 (11 for the last label). The group starts 6 3
        ''' 1224979098644774912, not the 72057594037927938 used by the armor and weapons properties.
        ''' The closing large tokens vary by label, one or two of them, as in MerchantWeapons.
        ''' </summary>
        Public ReadOnly Property MerchantHorses() As String
            Get
                Select Case frmMain.modType

                    Case ("WARBAND:  Native 1.143  (default)") : Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640325 "
                    Case ("WARBAND:  Native 1.134") : Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640325 "
                    Case ("WARBAND:  1257 AD 0.95pre10") : Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189641809 360287970189641904 "
                    Case ("WARBAND:  Brytenwalda 1.332") : Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640654 360287970189640696 "
                    Case ("WARBAND:  Brytenwalda 1.335") : Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640654 360287970189640696 "
                    Case ("WARBAND:  Brytenwalda 1.36") : Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640654 360287970189640696 "
                    Case ("WARBAND:  Custom Commander 1.326") : Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640374 360287970189640396 "
                    Case ("WARBAND:  Diplomacy 3.3.2") : Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640325 "
                    Case ("WARBAND:  Floris Mod Pack 2.30") : Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640326 360287970189640348 "
                    Case ("WARBAND:  Floris Mod Pack 2.40") : Return frmMain.dummyString
                    Case ("WARBAND:  Prophesy of Pendor 3.204") : Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640406 360287970189640424 "
                    Case ("WARBAND:  Prophesy of Pendor 3.205") : Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640406 360287970189640424 "
                    Case ("WARBAND:  Prophesy of Pendor 3.3 - 3.301") : Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640406 360287970189640424 "
                    Case ("WARBAND:  Prophesy of Pendor 3.41") : Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640406 360287970189640424 "

                    Case ("WF&S:  Native 1.143  (default)") : Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640325 "
                    Case ("WF&S:  Native 1.138 - 1.139") : Return " 0  14 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640325 "
                    Case ("M&B:  Native 1.011  (default)") : Return " 0  11 1492 1 100 1490 1 150 6 3 1224979098644774912 360287970189640141 "
                    Case Else
                        Return frmMain.dummyString

                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
